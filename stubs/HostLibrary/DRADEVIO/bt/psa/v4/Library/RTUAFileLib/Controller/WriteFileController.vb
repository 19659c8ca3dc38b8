' Stand-in for the host library DRADEVIO.bt.psa.v4.Library.RTUAFileLib (card data files of the
' RTUA/ErieTool format): Controller.WriteFileController.
'
' File format (tab text, the stand-in's own): the first line names the columns
'     UserName<TAB>CardType<TAB>BioType<TAB>ReferLevel<TAB>CardId<TAB>BioData
' and each further line is one user, its values in that order (tabs and line breaks inside a
' value become spaces).
Namespace DRADEVIO.bt.psa.v4.Library.RTUAFileLib.Controller

   ''' <summary>
   ''' Writes the users (one Hashtable each, keyed by the column names) to a file the user
   ''' chooses.
   ''' </summary>
   Public Class WriteFileController

      Friend Shared ReadOnly COLUMNS() As String = {"UserName", "CardType", "BioType", "ReferLevel", "CardId", "BioData"}

      Private ReadOnly m_Users As List(Of Hashtable)

      Public Sub New(ByVal users As List(Of Hashtable))
         m_Users = users
      End Sub

      Public Sub Execute()
         Dim fileName As String
         Using dialog As New System.Windows.Forms.SaveFileDialog
            dialog.Filter = "Text (*.txt)|*.txt|All (*.*)|*.*"
            If dialog.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Return
            fileName = dialog.FileName
         End Using
         Dim text As New System.Text.StringBuilder
         text.Append(String.Join(ControlChars.Tab, COLUMNS)).Append(ControlChars.CrLf)
         For Each user As Hashtable In m_Users
            Dim values As New List(Of String)
            For Each column As String In COLUMNS
               values.Add(Convert.ToString(user(column)).Replace(ControlChars.Tab, " "c).Replace(ControlChars.Cr, " "c).Replace(ControlChars.Lf, " "c))
            Next
            text.Append(String.Join(ControlChars.Tab, values)).Append(ControlChars.CrLf)
         Next
         System.IO.File.WriteAllText(fileName, text.ToString(), System.Text.Encoding.UTF8)
      End Sub

   End Class

End Namespace
