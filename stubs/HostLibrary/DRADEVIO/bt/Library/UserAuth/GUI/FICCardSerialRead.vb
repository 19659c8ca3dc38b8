' Stand-in for the host library DRADEVIO.bt.Library.UserAuth.GUI (card readers): FICCardSerialRead, reading the users' cards one after another.
Namespace DRADEVIO.bt.Library.UserAuth.GUI

   ''' <summary>
   ''' Lists the users given in AuthNoList, UserNameList and CardIDList (same order); the card id of
   ''' each is typed into its row in place of a read. OK writes the ids back into CardIDList.
   ''' </summary>
   Public Class FICCardSerialRead
      Inherits System.Windows.Forms.Form

      Private grdUsers As New DataGridView()
      Private btnOK As New Button()
      Private btnCancel As New Button()

      Public Property AuthNoList As System.Collections.Specialized.StringCollection
      Public Property UserNameList As System.Collections.Specialized.StringCollection
      Public Property CardIDList As System.Collections.Specialized.StringCollection
      ''' <summary>The reader's card type (TypeA, TypeC, HID, ...), shown in the title.</summary>
      Public Property CardType As String = ""

      Public Sub New()
         Me.Text = "IC card"
         Me.StartPosition = FormStartPosition.CenterParent
         Me.ClientSize = New Size(480, 320)
         grdUsers.SetBounds(12, 12, 456, 260)
         grdUsers.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
         grdUsers.AllowUserToAddRows = False
         grdUsers.AllowUserToDeleteRows = False
         grdUsers.Columns.Add("AuthNo", "No.")
         grdUsers.Columns.Add("UserName", "User")
         grdUsers.Columns.Add("CardID", "Card ID")
         grdUsers.Columns(0).ReadOnly = True
         grdUsers.Columns(1).ReadOnly = True
         btnOK.Text = "OK"
         btnOK.DialogResult = DialogResult.OK
         btnOK.SetBounds(312, 284, 75, 24)
         btnOK.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
         btnCancel.Text = "Cancel"
         btnCancel.DialogResult = DialogResult.Cancel
         btnCancel.SetBounds(393, 284, 75, 24)
         btnCancel.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
         Me.Controls.AddRange(New Control() {grdUsers, btnOK, btnCancel})
         Me.CancelButton = btnCancel
      End Sub

      ''' <summary>The help folder for the help key; the stand-in window has no help.</summary>
      Public Sub SetHelpProvider(ByVal helpFolderPath As String)
      End Sub

      Protected Overrides Sub OnLoad(ByVal e As EventArgs)
         MyBase.OnLoad(e)
         If CardType <> "" Then Me.Text = "IC card (" & CardType & ")"
         grdUsers.Rows.Clear()
         For i As Integer = 0 To UserNameList.Count - 1
            grdUsers.Rows.Add(AuthNoList(i), UserNameList(i), CardIDList(i))
         Next
      End Sub

      Protected Overrides Sub OnFormClosing(ByVal e As FormClosingEventArgs)
         If Me.DialogResult = DialogResult.OK Then
            grdUsers.EndEdit()
            For i As Integer = 0 To grdUsers.Rows.Count - 1
               CardIDList(i) = Convert.ToString(grdUsers.Rows(i).Cells(2).Value)
            Next
         End If
         MyBase.OnFormClosing(e)
      End Sub
   End Class

End Namespace
