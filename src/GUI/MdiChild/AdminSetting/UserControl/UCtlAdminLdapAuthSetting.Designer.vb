Namespace GUI.MdiChild.AdminSetting.UserControl
 Partial Class UCtlAdminLdapAuthSetting
  Inherits System.Windows.Forms.UserControl

  'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    If disposing AndAlso components IsNot Nothing Then
      components.Dispose()
    End If
    MyBase.Dispose(disposing)
  End Sub

  'Windows フォーム デザイナで必要です。
  Private components As System.ComponentModel.IContainer

  '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
  'Windows フォーム デザイナを使用して変更できます。  
  'コード エディタを使って変更しないでください。
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(UCtlAdminLdapAuthSetting))
		Me.lblDetail = New System.Windows.Forms.TextBox()
		Me.pctInformation = New System.Windows.Forms.PictureBox()
		Me.lblUserName_Acs = New System.Windows.Forms.Label()
		Me.lblPassword_Acs = New System.Windows.Forms.Label()
		Me.txtUserName = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText()
		Me.txtPassword = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText()
		Me.chkEnablePassword_Acs = New System.Windows.Forms.CheckBox()
		Me.cmbAuthenticationType = New System.Windows.Forms.ComboBox()
		Me.lblAuthType_Acs = New System.Windows.Forms.Label()
		Me.txtDomainName = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText()
		Me.lblDomainName_Acs = New System.Windows.Forms.Label()
		Me.SuspendLayout()
		'
		'lblDetail
		'
		Me.lblDetail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
		Me.lblDetail.BackColor = System.Drawing.SystemColors.Control
		Me.lblDetail.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.lblDetail.Location = New System.Drawing.Point(40, 136)
		Me.lblDetail.Multiline = True
		Me.lblDetail.Name = "lblDetail"
		Me.lblDetail.ReadOnly = True
		Me.lblDetail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.lblDetail.Size = New System.Drawing.Size(520, 48)
		Me.lblDetail.TabIndex = 9
		Me.lblDetail.Text = ""
		'
		'pctInformation
		'
		Me.pctInformation.Image = CType(resources.GetObject("pctInformation.Image"), System.Drawing.Image)
		Me.pctInformation.Location = New System.Drawing.Point(16, 136)
		Me.pctInformation.Name = "pctInformation"
		Me.pctInformation.Size = New System.Drawing.Size(16, 16)
		Me.pctInformation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.pctInformation.TabIndex = 85
		Me.pctInformation.TabStop = False
		'
		'lblUserName_Acs
		'
		Me.lblUserName_Acs.Location = New System.Drawing.Point(16, 32)
		Me.lblUserName_Acs.Name = "lblUserName_Acs"
		Me.lblUserName_Acs.Size = New System.Drawing.Size(148, 20)
		Me.lblUserName_Acs.TabIndex = 2
		Me.lblUserName_Acs.Text = "Label1"
		Me.lblUserName_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lblPassword_Acs
		'
		Me.lblPassword_Acs.Location = New System.Drawing.Point(16, 80)
		Me.lblPassword_Acs.Name = "lblPassword_Acs"
		Me.lblPassword_Acs.Size = New System.Drawing.Size(148, 20)
		Me.lblPassword_Acs.TabIndex = 5
		Me.lblPassword_Acs.Text = "Label1"
		Me.lblPassword_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'txtUserName
		'
		Me.txtUserName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.txtUserName.Location = New System.Drawing.Point(168, 32)
		Me.txtUserName.MaxLength = 32767
		Me.txtUserName.Name = "txtUserName"
		Me.txtUserName.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.txtUserName.Size = New System.Drawing.Size(392, 20)
		Me.txtUserName.SupplementText = "Label1"
		Me.txtUserName.TabIndex = 3
		'
		'txtPassword
		'
		Me.txtPassword.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.txtPassword.Location = New System.Drawing.Point(168, 80)
		Me.txtPassword.MaxLength = 32767
		Me.txtPassword.Name = "txtPassword"
		Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
		Me.txtPassword.Size = New System.Drawing.Size(392, 20)
		Me.txtPassword.SupplementText = "Label1"
		Me.txtPassword.TabIndex = 6
		'
		'chkEnablePassword_Acs
		'
		Me.chkEnablePassword_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.chkEnablePassword_Acs.Location = New System.Drawing.Point(16, 56)
		Me.chkEnablePassword_Acs.Name = "chkEnablePassword_Acs"
		Me.chkEnablePassword_Acs.Size = New System.Drawing.Size(544, 20)
		Me.chkEnablePassword_Acs.TabIndex = 4
		Me.chkEnablePassword_Acs.Text = "CheckBox1"
		'
		'cmbAuthenticationType
		'
		Me.cmbAuthenticationType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmbAuthenticationType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbAuthenticationType.Location = New System.Drawing.Point(168, 8)
		Me.cmbAuthenticationType.Name = "cmbAuthenticationType"
		Me.cmbAuthenticationType.Size = New System.Drawing.Size(392, 20)
		Me.cmbAuthenticationType.TabIndex = 1
		'
		'lblAuthType_Acs
		'
		Me.lblAuthType_Acs.Location = New System.Drawing.Point(16, 8)
		Me.lblAuthType_Acs.Name = "lblAuthType_Acs"
		Me.lblAuthType_Acs.Size = New System.Drawing.Size(148, 20)
		Me.lblAuthType_Acs.TabIndex = 0
		Me.lblAuthType_Acs.Text = "Label1"
		Me.lblAuthType_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'txtDomainName
		'
		Me.txtDomainName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.txtDomainName.Location = New System.Drawing.Point(168, 104)
		Me.txtDomainName.MaxLength = 32767
		Me.txtDomainName.Name = "txtDomainName"
		Me.txtDomainName.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.txtDomainName.Size = New System.Drawing.Size(392, 20)
		Me.txtDomainName.SupplementText = "Label1"
		Me.txtDomainName.TabIndex = 8
		'
		'lblDomainName_Acs
		'
		Me.lblDomainName_Acs.Location = New System.Drawing.Point(16, 104)
		Me.lblDomainName_Acs.Name = "lblDomainName_Acs"
		Me.lblDomainName_Acs.Size = New System.Drawing.Size(148, 20)
		Me.lblDomainName_Acs.TabIndex = 7
		Me.lblDomainName_Acs.Text = "Label1"
		Me.lblDomainName_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'UCtlAdminLdapAuthSetting
		'
		Me.Controls.Add(Me.txtDomainName)
		Me.Controls.Add(Me.lblDomainName_Acs)
		Me.Controls.Add(Me.cmbAuthenticationType)
		Me.Controls.Add(Me.lblAuthType_Acs)
		Me.Controls.Add(Me.chkEnablePassword_Acs)
		Me.Controls.Add(Me.txtPassword)
		Me.Controls.Add(Me.txtUserName)
		Me.Controls.Add(Me.lblPassword_Acs)
		Me.Controls.Add(Me.lblDetail)
		Me.Controls.Add(Me.pctInformation)
		Me.Controls.Add(Me.lblUserName_Acs)
		Me.Name = "UCtlAdminLdapAuthSetting"
		Me.Size = New System.Drawing.Size(576, 190)
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents lblDetail As System.Windows.Forms.TextBox
	Friend WithEvents pctInformation As System.Windows.Forms.PictureBox
	Friend WithEvents lblUserName_Acs As System.Windows.Forms.Label
	Friend WithEvents lblPassword_Acs As System.Windows.Forms.Label
	Friend WithEvents txtUserName As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
	Friend WithEvents txtPassword As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
	Friend WithEvents cmbAuthenticationType As System.Windows.Forms.ComboBox
	Friend WithEvents chkEnablePassword_Acs As System.Windows.Forms.CheckBox
	Friend WithEvents lblAuthType_Acs As System.Windows.Forms.Label
	Friend WithEvents txtDomainName As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
	Friend WithEvents lblDomainName_Acs As System.Windows.Forms.Label

End Class
End Namespace
