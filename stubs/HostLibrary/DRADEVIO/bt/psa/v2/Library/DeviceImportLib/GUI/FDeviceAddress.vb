' Stand-in for the host library DRADEVIO.bt.psa.v2.Library.DeviceImportLib (import from an old device): GUI.FDeviceAddress.
Namespace DRADEVIO.bt.psa.v2.Library.DeviceImportLib.GUI

   ''' <summary>
   ''' Asks for the address of the old device.
   ''' </summary>
   Public Class FDeviceAddress
      Inherits System.Windows.Forms.Form

      Private ReadOnly txtAddress As New TextBox

      Public Sub New(ByVal title As String)
         Me.Text = title
         Me.FormBorderStyle = FormBorderStyle.FixedDialog
         Me.MaximizeBox = False
         Me.MinimizeBox = False
         Me.StartPosition = FormStartPosition.CenterParent
         Me.ClientSize = New Size(360, 90)
         Dim lblAddress As New Label With {.Text = "Device address", .AutoSize = True, .Location = New Point(10, 14)}
         txtAddress.SetBounds(120, 10, 230, 20)
         Dim btnOk As New Button With {.Text = "OK", .DialogResult = DialogResult.OK, .Location = New Point(190, 52)}
         Dim btnCancel As New Button With {.Text = "Cancel", .DialogResult = DialogResult.Cancel, .Location = New Point(275, 52)}
         Me.Controls.AddRange(New Control() {lblAddress, txtAddress, btnOk, btnCancel})
         Me.AcceptButton = btnOk
         Me.CancelButton = btnCancel
      End Sub

      Public Property Address As String
         Get
            Return txtAddress.Text.Trim()
         End Get
         Set(ByVal value As String)
            txtAddress.Text = value
         End Set
      End Property

   End Class

End Namespace
