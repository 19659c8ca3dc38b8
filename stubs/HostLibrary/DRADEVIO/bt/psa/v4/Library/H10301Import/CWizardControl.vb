' Stand-in for the host library DRADEVIO.bt.psa.v4.Library.H10301Import (import of HID card numbers): CWizardControl.
'
' File format (tab text, the stand-in's own): one user a line, UserName<TAB>FacilityCode<TAB>
' CardNumber, decimal numbers, no header; H10302 has no facility code (empty or 0). Empty lines
' are skipped. Each card becomes its Wiegand frame (leading even parity bit over the first half of
' the data bits, trailing odd parity bit over the rest) in hexadecimal, padded to 2 digits a byte
' of the card type's ID length. A line that cannot be read (or whose numbers are out of the
' format's range) is named in a message and the file is refused.
Imports DRADEVIO.bt.psa.v4.Library.H10301Import.Utility

Namespace DRADEVIO.bt.psa.v4.Library.H10301Import

   ''' <summary>
   ''' Lets the user choose a HID card number file and matches its cards to the users given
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
      ''' The matched users: row 0 the user names, row 1 the card data, one column a user;
      ''' Nothing when the user cancelled or the file was refused.
      ''' </summary>
      Public Function GetResultArray() As String(,)
         Return m_Result
      End Function

      Public Sub Execute(ByVal cardType As CConst.HIDCardTypes)
         m_Result = Nothing
         Dim fileName As String
         Using dialog As New System.Windows.Forms.OpenFileDialog
            dialog.Filter = "Text (*.txt)|*.txt|All (*.*)|*.*"
            If dialog.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Return
            fileName = dialog.FileName
         End Using

         ' Bits of the facility code and of the card number.
         Dim facilityBits As Integer = 8
         Dim numberBits As Integer = 16
         Select Case cardType
            Case CConst.HIDCardTypes.Mifare
               facilityBits = 0
               numberBits = 35
            Case CConst.HIDCardTypes.IC_CARD_NON_ASSIGNED
               facilityBits = 16
               numberBits = 19
         End Select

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
            Dim facility As Long = 0
            Dim number As Long
            If fields.Length <> 3 OrElse fields(0).Trim() = "" _
               OrElse (fields(1).Trim() <> "" AndAlso Not Long.TryParse(fields(1).Trim(), facility)) _
               OrElse Not Long.TryParse(fields(2).Trim(), number) _
               OrElse facility < 0 OrElse facility >= (1L << facilityBits) _
               OrElse number < 0 OrElse number >= (1L << numberBits) Then
               badLines.Add(lineIndex + 1)
            ElseIf names.Contains(fields(0).Trim()) Then
               matched.Add(New String() {fields(0).Trim(), GetCardData((facility << numberBits) Or number, facilityBits + numberBits)})
            End If
         Next
         If badLines.Count > 0 Then
            System.Windows.Forms.MessageBox.Show("These lines cannot be read: " & String.Join(", ", badLines), "HID card import")
            Return
         End If

         Dim result(1, matched.Count - 1) As String
         For i As Integer = 0 To matched.Count - 1
            result(0, i) = matched(i)(0)
            result(1, i) = matched(i)(1)
         Next
         m_Result = result
      End Sub

      ''' <summary>
      ''' The Wiegand frame of the data bits with its two parity bits, in hexadecimal.
      ''' </summary>
      Private Function GetCardData(ByVal data As Long, ByVal dataBits As Integer) As String
         Dim firstHalf As Integer = (dataBits + 1) \ 2
         Dim evenCount As Integer = 0
         Dim oddCount As Integer = 0
         For bit As Integer = 0 To dataBits - 1
            If ((data >> bit) And 1L) = 1L Then
               If bit >= dataBits - firstHalf Then evenCount += 1 Else oddCount += 1
            End If
         Next
         Dim frame As Long = (CLng(evenCount Mod 2) << (dataBits + 1)) Or (data << 1) Or CLng(If(oddCount Mod 2 = 0, 1, 0))
         Return frame.ToString("X").PadLeft(m_IdLength * 2, "0"c)
      End Function

   End Class

End Namespace
