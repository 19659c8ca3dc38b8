' Stand-in for the host library DRADEVIO.bt.Library.UserAuth (card readers): the reader's window, where the card id is typed in.
Namespace DRADEVIO.bt.Library.UserAuth

   ''' <summary>Stands in for a card reader: the card id is typed into the box instead of being read.</summary>
   Public Class FCardIDInput
      Inherits System.Windows.Forms.Form

      Private txtCardID As New TextBox()
      Private btnOK As New Button()
      Private btnCancel As New Button()

      Public Sub New(ByVal caption As String)
         Me.Text = caption
         Me.FormBorderStyle = FormBorderStyle.FixedDialog
         Me.MaximizeBox = False
         Me.MinimizeBox = False
         Me.ShowInTaskbar = False
         Me.StartPosition = FormStartPosition.CenterParent
         Me.ClientSize = New Size(320, 80)
         txtCardID.Name = "txtCardID"
         txtCardID.SetBounds(12, 12, 296, 20)
         btnOK.Text = "OK"
         btnOK.DialogResult = DialogResult.OK
         btnOK.SetBounds(152, 44, 75, 24)
         btnCancel.Text = "Cancel"
         btnCancel.DialogResult = DialogResult.Cancel
         btnCancel.SetBounds(233, 44, 75, 24)
         Me.Controls.AddRange(New Control() {txtCardID, btnOK, btnCancel})
         Me.AcceptButton = btnOK
         Me.CancelButton = btnCancel
      End Sub

      ''' <summary>The id as typed, without surrounding blanks.</summary>
      Public ReadOnly Property CardID() As String
         Get
            Return txtCardID.Text.Trim()
         End Get
      End Property

      ''' <summary>Shows the window over owner (a window or Nothing) and returns the id typed, or Nothing on Cancel.</summary>
      Public Shared Function Read(ByVal owner As Object, ByVal caption As String) As String
         Using dlg As New FCardIDInput(caption)
            If dlg.ShowDialog(TryCast(owner, IWin32Window)) <> DialogResult.OK Then Return Nothing
            Return dlg.CardID
         End Using
      End Function
   End Class

End Namespace
