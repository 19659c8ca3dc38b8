Namespace GUI.Setting.Address.UserControl
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCtlFtp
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
    Friend WithEvents lblPortNo_Acs As System.Windows.Forms.Label
    Friend WithEvents txtPortNo As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
    Friend WithEvents chkAnonymous_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents chkProxy_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents chkPassive_Acs As System.Windows.Forms.CheckBox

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
        Me.lblPortNo_Acs = New System.Windows.Forms.Label
        Me.txtPortNo = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
        Me.chkAnonymous_Acs = New System.Windows.Forms.CheckBox
        Me.chkProxy_Acs = New System.Windows.Forms.CheckBox
        Me.chkPassive_Acs = New System.Windows.Forms.CheckBox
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
        Me.grpSetting.Controls.Add(Me.lblPortNo_Acs)
        Me.grpSetting.Controls.Add(Me.txtPortNo)
        Me.grpSetting.Controls.Add(Me.chkAnonymous_Acs)
        Me.grpSetting.Controls.Add(Me.chkProxy_Acs)
        Me.grpSetting.Controls.Add(Me.chkPassive_Acs)
        Me.grpSetting.Location = New System.Drawing.Point(8, 4)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(576, 236)
        Me.grpSetting.Text = "FTP設定"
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
        'lblPortNo_Acs
        '
        Me.lblPortNo_Acs.Location = New System.Drawing.Point(16, 136)
        Me.lblPortNo_Acs.Name = "lblPortNo_Acs"
        Me.lblPortNo_Acs.Size = New System.Drawing.Size(136, 20)
        Me.lblPortNo_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPortNo_Acs.Text = "ポート番号:"
        Me.lblPortNo_Acs.TabIndex = 9
        '
        'txtPortNo
        '
        Me.txtPortNo.Location = New System.Drawing.Point(156, 136)
        Me.txtPortNo.Name = "txtPortNo"
        Me.txtPortNo.Size = New System.Drawing.Size(120, 20)
        Me.txtPortNo.TabIndex = 10
        '
        'chkAnonymous_Acs
        '
        Me.chkAnonymous_Acs.Location = New System.Drawing.Point(16, 164)
        Me.chkAnonymous_Acs.Name = "chkAnonymous_Acs"
        Me.chkAnonymous_Acs.Size = New System.Drawing.Size(180, 20)
        Me.chkAnonymous_Acs.Text = "Anonymous"
        Me.chkAnonymous_Acs.TabIndex = 11
        '
        'chkProxy_Acs
        '
        Me.chkProxy_Acs.Location = New System.Drawing.Point(200, 164)
        Me.chkProxy_Acs.Name = "chkProxy_Acs"
        Me.chkProxy_Acs.Size = New System.Drawing.Size(180, 20)
        Me.chkProxy_Acs.Text = "プロキシ"
        Me.chkProxy_Acs.TabIndex = 12
        '
        'chkPassive_Acs
        '
        Me.chkPassive_Acs.Location = New System.Drawing.Point(384, 164)
        Me.chkPassive_Acs.Name = "chkPassive_Acs"
        Me.chkPassive_Acs.Size = New System.Drawing.Size(180, 20)
        Me.chkPassive_Acs.Text = "PASVモード"
        Me.chkPassive_Acs.TabIndex = 13
        '
        'UCtlFtp
        '
        Me.Controls.Add(Me.grpSetting)
        Me.Name = "UCtlFtp"
        Me.Size = New System.Drawing.Size(592, 250)
        Me.grpSetting.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
