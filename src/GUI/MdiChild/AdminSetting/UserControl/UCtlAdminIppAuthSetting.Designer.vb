Namespace GUI.MdiChild.AdminSetting.UserControl
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCtlAdminIppAuthSetting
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

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.chkEnable_Acs = New System.Windows.Forms.CheckBox
        Me.lblAuthType_Acs = New System.Windows.Forms.Label
        Me.cmbAuthenticationType = New System.Windows.Forms.ComboBox
        Me.lblUserName_Acs = New System.Windows.Forms.Label
        Me.txtUserName = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
        Me.chkEnablePassword_Acs = New System.Windows.Forms.CheckBox
        Me.txtPassword = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
        Me.lblRealm_Acs = New System.Windows.Forms.Label
        Me.txtRealm = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
        Me.lblDetail = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'chkEnable_Acs
        '
        Me.chkEnable_Acs.Text = "IPP認証を使用する"
        Me.chkEnable_Acs.Location = New System.Drawing.Point(16, 8)
        Me.chkEnable_Acs.Name = "chkEnable_Acs"
        Me.chkEnable_Acs.Size = New System.Drawing.Size(544, 20)
        Me.chkEnable_Acs.TabIndex = 0
        '
        'lblAuthType_Acs
        '
        Me.lblAuthType_Acs.Text = "認証方式"
        Me.lblAuthType_Acs.Location = New System.Drawing.Point(16, 36)
        Me.lblAuthType_Acs.Name = "lblAuthType_Acs"
        Me.lblAuthType_Acs.Size = New System.Drawing.Size(148, 20)
        Me.lblAuthType_Acs.TabIndex = 1
        '
        'cmbAuthenticationType
        '
        Me.cmbAuthenticationType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAuthenticationType.Location = New System.Drawing.Point(168, 32)
        Me.cmbAuthenticationType.Name = "cmbAuthenticationType"
        Me.cmbAuthenticationType.Size = New System.Drawing.Size(200, 20)
        Me.cmbAuthenticationType.TabIndex = 2
        '
        'lblUserName_Acs
        '
        Me.lblUserName_Acs.Text = "ユーザ名"
        Me.lblUserName_Acs.Location = New System.Drawing.Point(16, 60)
        Me.lblUserName_Acs.Name = "lblUserName_Acs"
        Me.lblUserName_Acs.Size = New System.Drawing.Size(148, 20)
        Me.lblUserName_Acs.TabIndex = 3
        '
        'txtUserName
        '
        Me.txtUserName.Location = New System.Drawing.Point(168, 56)
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Size = New System.Drawing.Size(200, 19)
        Me.txtUserName.TabIndex = 4
        '
        'chkEnablePassword_Acs
        '
        Me.chkEnablePassword_Acs.Text = "パスワード"
        Me.chkEnablePassword_Acs.Location = New System.Drawing.Point(16, 84)
        Me.chkEnablePassword_Acs.Name = "chkEnablePassword_Acs"
        Me.chkEnablePassword_Acs.Size = New System.Drawing.Size(148, 20)
        Me.chkEnablePassword_Acs.TabIndex = 5
        '
        'txtPassword
        '
        Me.txtPassword.PasswordChar = "*"c
        Me.txtPassword.Location = New System.Drawing.Point(168, 80)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Size = New System.Drawing.Size(200, 19)
        Me.txtPassword.TabIndex = 6
        '
        'lblRealm_Acs
        '
        Me.lblRealm_Acs.Text = "Realm"
        Me.lblRealm_Acs.Location = New System.Drawing.Point(380, 60)
        Me.lblRealm_Acs.Name = "lblRealm_Acs"
        Me.lblRealm_Acs.Size = New System.Drawing.Size(60, 20)
        Me.lblRealm_Acs.TabIndex = 7
        '
        'txtRealm
        '
        Me.txtRealm.Location = New System.Drawing.Point(440, 56)
        Me.txtRealm.Name = "txtRealm"
        Me.txtRealm.Size = New System.Drawing.Size(120, 19)
        Me.txtRealm.TabIndex = 8
        '
        'lblDetail
        '
        Me.lblDetail.BackColor = System.Drawing.SystemColors.Control
        Me.lblDetail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblDetail.Multiline = True
        Me.lblDetail.ReadOnly = True
        Me.lblDetail.Text = ""
        Me.lblDetail.Location = New System.Drawing.Point(40, 120)
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.Size = New System.Drawing.Size(520, 64)
        Me.lblDetail.TabIndex = 9
        '
        'UCtlAdminIppAuthSetting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.chkEnable_Acs)
        Me.Controls.Add(Me.lblAuthType_Acs)
        Me.Controls.Add(Me.cmbAuthenticationType)
        Me.Controls.Add(Me.lblUserName_Acs)
        Me.Controls.Add(Me.txtUserName)
        Me.Controls.Add(Me.chkEnablePassword_Acs)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.lblRealm_Acs)
        Me.Controls.Add(Me.txtRealm)
        Me.Controls.Add(Me.lblDetail)
        Me.Name = "UCtlAdminIppAuthSetting"
        Me.Size = New System.Drawing.Size(576, 192)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkEnable_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents lblAuthType_Acs As System.Windows.Forms.Label
    Friend WithEvents cmbAuthenticationType As System.Windows.Forms.ComboBox
    Friend WithEvents lblUserName_Acs As System.Windows.Forms.Label
    Friend WithEvents txtUserName As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
    Friend WithEvents chkEnablePassword_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents txtPassword As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
    Friend WithEvents lblRealm_Acs As System.Windows.Forms.Label
    Friend WithEvents txtRealm As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
    Friend WithEvents lblDetail As System.Windows.Forms.TextBox
End Class
End Namespace
