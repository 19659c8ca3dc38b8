' Stand-in for the host library DRADEVIO.bt.psa.v3.Library.ICCardImportLib (import of IC card IDs): CWizardControl.
'
' File format (tab text, the stand-in's own): one user a line, UserName<TAB>CardID, no header.
' The card ID is hexadecimal, of 2 digits a byte of the card type's ID length (8 bytes FeliCa,
' 4 bytes Mifare; any length when the type gives none). Empty lines are skipped. A line that
' cannot be read is named in a message and the file is refused.
Namespace DRADEVIO.bt.psa.v3.Library.ICCardImportLib

   ''' <summary>
   ''' Lets the user choose an IC card data file and matches its card IDs to the users given
   ''' (array of n rows: user name, current card data).
   ''' </summary>
   Public Class CWizardControl

      Private ReadOnly m_Users(,) As String
      Private ReadOnly m_IdLength As Integer
      Private m_Result(,) As String

      Public Sub New(ByVal users(,) As String, ByVal idLength As Integer)
         m_Users = users
         m_IdLength = idLength
      End Sub

      ''' <summary>
      ''' The matched users: row 0 the user names, row 1 the card IDs, one column a user;
      ''' Nothing when the user cancelled or the file was refused.
      ''' </summary>
      Public ReadOnly Property GetResultArray As String(,)
         Get
            Return m_Result
         End Get
      End Property

      Public Sub Execute()
         m_Result = Nothing
         Dim fileName As String
         Using dialog As New System.Windows.Forms.OpenFileDialog
            dialog.Filter = "Text (*.txt)|*.txt|All (*.*)|*.*"
            If dialog.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Return
            fileName = dialog.FileName
         End Using

         Dim names As New List(Of String)
         For i As Integer = 0 To m_Users.GetUpperBound(0)
            names.Add(m_Users(i, 0))
         Next
         Dim matched As New List(Of String())
         Dim badLines As New List(Of Integer)
         Dim lines() As String = System.IO.File.ReadAllLines(fileName, System.Text.Encoding.Default)
         For lineIndex As Integer = 0 To lines.Length - 1
            If lines(lineIndex).Trim() = "" Then Continue For
            Dim fields() As String = lines(lineIndex).Split(ControlChars.Tab)
            If fields.Length <> 2 OrElse fields(0).Trim() = "" OrElse Not IsCardId(fields(1).Trim()) Then
               badLines.Add(lineIndex + 1)
            ElseIf names.Contains(fields(0).Trim()) Then
               matched.Add(New String() {fields(0).Trim(), fields(1).Trim().ToUpperInvariant()})
            End If
         Next
         If badLines.Count > 0 Then
            System.Windows.Forms.MessageBox.Show("These lines cannot be read: " & String.Join(", ", badLines), "IC card import")
            Return
         End If

         Dim result(1, matched.Count - 1) As String
         For i As Integer = 0 To matched.Count - 1
            result(0, i) = matched(i)(0)
            result(1, i) = matched(i)(1)
         Next
         m_Result = result
      End Sub

      Private Function IsCardId(ByVal id As String) As Boolean
         If id = "" OrElse (m_IdLength > 0 AndAlso id.Length <> m_IdLength * 2) Then Return False
         For Each c As Char In id
            If Not Uri.IsHexDigit(c) Then Return False
         Next
         Return True
      End Function

   End Class

End Namespace
