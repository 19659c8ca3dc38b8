Namespace GUI.MdiChild.AdminSetting.UserControl
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCtlAdminSmtpAuthSetting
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

    Friend WithEvents lblAuthMode_Acs As System.Windows.Forms.Label
    Friend WithEvents cmbAuthMode As System.Windows.Forms.ComboBox
    Friend WithEvents lblSmtpTime_Acs As System.Windows.Forms.Label
    Friend WithEvents txtSmtpTime As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
    Friend WithEvents lblUserName_Acs As System.Windows.Forms.Label
    Friend WithEvents txtUserName As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
    Friend WithEvents chkEnablePassword_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents lblPassword_Acs As System.Windows.Forms.Label
    Friend WithEvents txtPassword As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
    Friend WithEvents lblRealm_Acs As System.Windows.Forms.Label
    Friend WithEvents txtRealm As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
    Friend WithEvents lblDetail As System.Windows.Forms.TextBox
    Friend WithEvents pctInformation As System.Windows.Forms.PictureBox

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(UCtlAdminSmtpAuthSetting))
        Me.lblAuthMode_Acs = New System.Windows.Forms.Label
        Me.cmbAuthMode = New System.Windows.Forms.ComboBox
        Me.lblSmtpTime_Acs = New System.Windows.Forms.Label
        Me.txtSmtpTime = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
        Me.lblUserName_Acs = New System.Windows.Forms.Label
        Me.txtUserName = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
        Me.chkEnablePassword_Acs = New System.Windows.Forms.CheckBox
        Me.lblPassword_Acs = New System.Windows.Forms.Label
        Me.txtPassword = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
        Me.lblRealm_Acs = New System.Windows.Forms.Label
        Me.txtRealm = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
        Me.lblDetail = New System.Windows.Forms.TextBox
        Me.pctInformation = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        '
        'lblAuthMode_Acs
        '
        Me.lblAuthMode_Acs.Location = New System.Drawing.Point(16, 8)
        Me.lblAuthMode_Acs.Name = "lblAuthMode_Acs"
        Me.lblAuthMode_Acs.Size = New System.Drawing.Size(148, 20)
        Me.lblAuthMode_Acs.TabIndex = 0
        Me.lblAuthMode_Acs.Text = "Label1"
        Me.lblAuthMode_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbAuthMode
        '
        Me.cmbAuthMode.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbAuthMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAuthMode.Location = New System.Drawing.Point(168, 8)
        Me.cmbAuthMode.Name = "cmbAuthMode"
        Me.cmbAuthMode.Size = New System.Drawing.Size(196, 20)
        Me.cmbAuthMode.TabIndex = 1
        '
        'lblSmtpTime_Acs
        '
        Me.lblSmtpTime_Acs.Location = New System.Drawing.Point(16, 32)
        Me.lblSmtpTime_Acs.Name = "lblSmtpTime_Acs"
        Me.lblSmtpTime_Acs.Size = New System.Drawing.Size(148, 20)
        Me.lblSmtpTime_Acs.TabIndex = 2
        Me.lblSmtpTime_Acs.Text = "Label2"
        Me.lblSmtpTime_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSmtpTime
        '
        Me.txtSmtpTime.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSmtpTime.Location = New System.Drawing.Point(168, 32)
        Me.txtSmtpTime.MaxLength = 32767
        Me.txtSmtpTime.Name = "txtSmtpTime"
        Me.txtSmtpTime.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtSmtpTime.Size = New System.Drawing.Size(196, 20)
        Me.txtSmtpTime.SupplementText = ""
        Me.txtSmtpTime.TabIndex = 3
        '
        'lblUserName_Acs
        '
        Me.lblUserName_Acs.Location = New System.Drawing.Point(16, 56)
        Me.lblUserName_Acs.Name = "lblUserName_Acs"
        Me.lblUserName_Acs.Size = New System.Drawing.Size(148, 20)
        Me.lblUserName_Acs.TabIndex = 4
        Me.lblUserName_Acs.Text = "Label3"
        Me.lblUserName_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtUserName
        '
        Me.txtUserName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtUserName.Location = New System.Drawing.Point(168, 56)
        Me.txtUserName.MaxLength = 32767
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtUserName.Size = New System.Drawing.Size(196, 20)
        Me.txtUserName.SupplementText = ""
        Me.txtUserName.TabIndex = 5
        '
        'chkEnablePassword_Acs
        '
        Me.chkEnablePassword_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkEnablePassword_Acs.Location = New System.Drawing.Point(16, 80)
        Me.chkEnablePassword_Acs.Name = "chkEnablePassword_Acs"
        Me.chkEnablePassword_Acs.Size = New System.Drawing.Size(348, 20)
        Me.chkEnablePassword_Acs.TabIndex = 6
        Me.chkEnablePassword_Acs.Text = "CheckBox1"
        '
        'lblPassword_Acs
        '
        Me.lblPassword_Acs.Location = New System.Drawing.Point(32, 104)
        Me.lblPassword_Acs.Name = "lblPassword_Acs"
        Me.lblPassword_Acs.Size = New System.Drawing.Size(132, 20)
        Me.lblPassword_Acs.TabIndex = 7
        Me.lblPassword_Acs.Text = "Label5"
        Me.lblPassword_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPassword
        '
        Me.txtPassword.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPassword.Location = New System.Drawing.Point(168, 104)
        Me.txtPassword.MaxLength = 32767
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(196, 20)
        Me.txtPassword.SupplementText = ""
        Me.txtPassword.TabIndex = 8
        '
        'lblRealm_Acs
        '
        Me.lblRealm_Acs.Location = New System.Drawing.Point(16, 128)
        Me.lblRealm_Acs.Name = "lblRealm_Acs"
        Me.lblRealm_Acs.Size = New System.Drawing.Size(148, 20)
        Me.lblRealm_Acs.TabIndex = 9
        Me.lblRealm_Acs.Text = "Label6"
        Me.lblRealm_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRealm
        '
        Me.txtRealm.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRealm.Location = New System.Drawing.Point(168, 128)
        Me.txtRealm.MaxLength = 32767
        Me.txtRealm.Name = "txtRealm"
        Me.txtRealm.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtRealm.Size = New System.Drawing.Size(196, 20)
        Me.txtRealm.SupplementText = ""
        Me.txtRealm.TabIndex = 10
        '
        'lblDetail
        '
        Me.lblDetail.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDetail.BackColor = System.Drawing.SystemColors.Control
        Me.lblDetail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblDetail.Location = New System.Drawing.Point(40, 156)
        Me.lblDetail.Multiline = True
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.ReadOnly = True
        Me.lblDetail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lblDetail.Size = New System.Drawing.Size(324, 40)
        Me.lblDetail.TabIndex = 11
        Me.lblDetail.Text = ""
        '
        'pctInformation
        '
        Me.pctInformation.Image = CType(resources.GetObject("pctInformation.Image"), System.Drawing.Image)
        Me.pctInformation.Location = New System.Drawing.Point(16, 156)
        Me.pctInformation.Name = "pctInformation"
        Me.pctInformation.Size = New System.Drawing.Size(16, 16)
        Me.pctInformation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctInformation.TabIndex = 80
        Me.pctInformation.TabStop = False
        '
        'UCtlAdminSmtpAuthSetting
        '
        Me.Controls.Add(Me.lblAuthMode_Acs)
        Me.Controls.Add(Me.cmbAuthMode)
        Me.Controls.Add(Me.lblSmtpTime_Acs)
        Me.Controls.Add(Me.txtSmtpTime)
        Me.Controls.Add(Me.lblUserName_Acs)
        Me.Controls.Add(Me.txtUserName)
        Me.Controls.Add(Me.chkEnablePassword_Acs)
        Me.Controls.Add(Me.lblPassword_Acs)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.lblRealm_Acs)
        Me.Controls.Add(Me.txtRealm)
        Me.Controls.Add(Me.lblDetail)
        Me.Controls.Add(Me.pctInformation)
        Me.Name = "UCtlAdminSmtpAuthSetting"
        Me.Size = New System.Drawing.Size(380, 204)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
