Namespace GUI.MdiChild.AuthSetting.UserControl
''' <summary>
''' Shown in place of the settings list when the device authenticates through a middle
''' authentication server: the settings are kept on that server, so there is nothing to edit here.
''' </summary>
Public Class UCtlMiddleAuthServer
    Inherits System.Windows.Forms.UserControl

    Friend lblDetail As New Label()

    Public Sub New()
        lblDetail.Dock = DockStyle.Fill
        lblDetail.Text = Library.CResource.GetResource("AuthModeSimple_MiddleAuthServer", "", "")
        Me.Controls.Add(lblDetail)
    End Sub
End Class
End Namespace
