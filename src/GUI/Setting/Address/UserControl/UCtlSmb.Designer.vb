Namespace GUI.Setting.Address.UserControl
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCtlSmb
    Inherits System.Windows.Forms.UserControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents grpSetting As System.Windows.Forms.GroupBox
    Friend WithEvents lblHost_Acs As System.Windows.Forms.Label
    Friend WithEvents txtHost As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
    Friend WithEvents lblFilePath_Acs As System.Windows.Forms.Label
    Friend WithEvents txtFilePath As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
    Friend WithEvents lblUserID_Acs As System.Windows.Forms.Label
    Friend WithEvents txtUserID As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
    Friend WithEvents lblPassword_Acs As System.Windows.Forms.Label
    Friend WithEvents txtPassword As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grpSetting = New System.Windows.Forms.GroupBox
        Me.lblHost_Acs = New System.Windows.Forms.Label
        Me.txtHost = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
        Me.lblFilePath_Acs = New System.Windows.Forms.Label
        Me.txtFilePath = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
        Me.lblUserID_Acs = New System.Windows.Forms.Label
        Me.txtUserID = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
        Me.lblPassword_Acs = New System.Windows.Forms.Label
        Me.txtPassword = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
        Me.grpSetting.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpSetting
        '
        Me.grpSetting.Controls.Add(Me.lblHost_Acs)
        Me.grpSetting.Controls.Add(Me.txtHost)
        Me.grpSetting.Controls.Add(Me.lblFilePath_Acs)
        Me.grpSetting.Controls.Add(Me.txtFilePath)
        Me.grpSetting.Controls.Add(Me.lblUserID_Acs)
        Me.grpSetting.Controls.Add(Me.txtUserID)
        Me.grpSetting.Controls.Add(Me.lblPassword_Acs)
        Me.grpSetting.Controls.Add(Me.txtPassword)
        Me.grpSetting.Location = New System.Drawing.Point(8, 4)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(576, 196)
        Me.grpSetting.Text = "SMB設定"
        Me.grpSetting.TabIndex = 0
        '
        'lblHost_Acs
        '
        Me.lblHost_Acs.Location = New System.Drawing.Point(16, 24)
        Me.lblHost_Acs.Name = "lblHost_Acs"
        Me.lblHost_Acs.Size = New System.Drawing.Size(136, 20)
        Me.lblHost_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblHost_Acs.Text = "ホスト名:"
        Me.lblHost_Acs.TabIndex = 1
        '
        'txtHost
        '
        Me.txtHost.Location = New System.Drawing.Point(156, 24)
        Me.txtHost.Name = "txtHost"
        Me.txtHost.Size = New System.Drawing.Size(404, 20)
        Me.txtHost.TabIndex = 2
        '
        'lblFilePath_Acs
        '
        Me.lblFilePath_Acs.Location = New System.Drawing.Point(16, 52)
        Me.lblFilePath_Acs.Name = "lblFilePath_Acs"
        Me.lblFilePath_Acs.Size = New System.Drawing.Size(136, 20)
        Me.lblFilePath_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFilePath_Acs.Text = "ファイルパス:"
        Me.lblFilePath_Acs.TabIndex = 3
        '
        'txtFilePath
        '
        Me.txtFilePath.Location = New System.Drawing.Point(156, 52)
        Me.txtFilePath.Name = "txtFilePath"
        Me.txtFilePath.Size = New System.Drawing.Size(404, 20)
        Me.txtFilePath.TabIndex = 4
        '
        'lblUserID_Acs
        '
        Me.lblUserID_Acs.Location = New System.Drawing.Point(16, 80)
        Me.lblUserID_Acs.Name = "lblUserID_Acs"
        Me.lblUserID_Acs.Size = New System.Drawing.Size(136, 20)
        Me.lblUserID_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUserID_Acs.Text = "ユーザー名:"
        Me.lblUserID_Acs.TabIndex = 5
        '
        'txtUserID
        '
        Me.txtUserID.Location = New System.Drawing.Point(156, 80)
        Me.txtUserID.Name = "txtUserID"
        Me.txtUserID.Size = New System.Drawing.Size(404, 20)
        Me.txtUserID.TabIndex = 6
        '
        'lblPassword_Acs
        '
        Me.lblPassword_Acs.Location = New System.Drawing.Point(16, 108)
        Me.lblPassword_Acs.Name = "lblPassword_Acs"
        Me.lblPassword_Acs.Size = New System.Drawing.Size(136, 20)
        Me.lblPassword_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPassword_Acs.Text = "パスワード:"
        Me.lblPassword_Acs.TabIndex = 7
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(156, 108)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Size = New System.Drawing.Size(404, 20)
        Me.txtPassword.TabIndex = 8
        '
        'UCtlSmb
        '
        Me.Controls.Add(Me.grpSetting)
        Me.Name = "UCtlSmb"
        Me.Size = New System.Drawing.Size(592, 210)
        Me.grpSetting.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
