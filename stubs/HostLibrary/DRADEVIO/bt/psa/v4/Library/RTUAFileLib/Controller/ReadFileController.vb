' Stand-in for the host library DRADEVIO.bt.psa.v4.Library.RTUAFileLib (card data files of the
' RTUA/ErieTool format): Controller.ReadFileController.
'
' Reads the format WriteFileController writes: a header line naming the columns (UserName and
' CardId are needed, the others may be left out, any order) and one user a line. Users of another
' card type (a CardType that is not empty and differs from the device's) and users without a card
' ID are left out. A line with more fields than the header, without a user name, or with a card ID
' longer than 2 digits a byte of the card length is named in a message and the file is refused.
Namespace DRADEVIO.bt.psa.v4.Library.RTUAFileLib.Controller

   ''' <summary>
   ''' Reads the card IDs of the users given (array of n rows: user name, current card data) from
   ''' a card data file: fileName, or the file the user chooses when it is Nothing.
   ''' </summary>
   Public Class ReadFileController

      Private ReadOnly m_Users(,) As String
      Private ReadOnly m_CardLength As Integer
      Private ReadOnly m_CardType As String
      Private ReadOnly m_FileName As String
      Private m_Result(,) As String

      Public Sub New(ByVal users(,) As String, ByVal cardLength As Integer, ByVal cardType As String, ByVal fileName As String)
         m_Users = users
         m_CardLength = cardLength
         m_CardType = cardType
         m_FileName = fileName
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
         Dim fileName As String = m_FileName
         If fileName Is Nothing Then
            Using dialog As New System.Windows.Forms.OpenFileDialog
               dialog.Filter = "Text (*.txt)|*.txt|All (*.*)|*.*"
               If dialog.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Return
               fileName = dialog.FileName
            End Using
         End If

         Dim names As New List(Of String)
         For i As Integer = 0 To m_Users.GetUpperBound(0)
            names.Add(m_Users(i, 0))
         Next
         Dim lines As New List(Of String)(System.IO.File.ReadAllLines(fileName))
         Dim badLines As New List(Of Integer)
         Dim header As New List(Of String)
         If lines.Count > 0 Then header.AddRange(lines(0).Split(ControlChars.Tab))
         Dim nameColumn As Integer = header.IndexOf("UserName")
         Dim idColumn As Integer = header.IndexOf("CardId")
         Dim typeColumn As Integer = header.IndexOf("CardType")
         If nameColumn < 0 OrElse idColumn < 0 Then badLines.Add(1)

         Dim matched As New List(Of String())
         For lineIndex As Integer = 1 To lines.Count - 1
            If badLines.Count > 0 AndAlso badLines(0) = 1 Then Exit For
            If lines(lineIndex).Trim() = "" Then Continue For
            Dim fields() As String = lines(lineIndex).Split(ControlChars.Tab)
            If fields.Length > header.Count Then
               badLines.Add(lineIndex + 1)
               Continue For
            End If
            Dim name As String = If(nameColumn < fields.Length, fields(nameColumn).Trim(), "")
            Dim id As String = If(idColumn < fields.Length, fields(idColumn).Trim(), "")
            Dim cardType As String = If(typeColumn >= 0 AndAlso typeColumn < fields.Length, fields(typeColumn).Trim(), "")
            If name = "" OrElse (m_CardLength > 0 AndAlso id.Length > m_CardLength * 2) Then
               badLines.Add(lineIndex + 1)
            ElseIf id <> "" AndAlso names.Contains(name) _
               AndAlso (cardType = "" OrElse String.Equals(cardType, m_CardType, StringComparison.OrdinalIgnoreCase)) Then
               matched.Add(New String() {name, id})
            End If
         Next
         If badLines.Count > 0 Then
            System.Windows.Forms.MessageBox.Show("These lines cannot be read: " & String.Join(", ", badLines), "Card data import")
            Return
         End If

         Dim result(1, matched.Count - 1) As String
         For i As Integer = 0 To matched.Count - 1
            result(0, i) = matched(i)(0)
            result(1, i) = matched(i)(1)
         Next
         m_Result = result
      End Sub

   End Class

End Namespace
