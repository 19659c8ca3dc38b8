Namespace GUI.Main
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FLocalFileSettingMs2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents grpAuth As System.Windows.Forms.GroupBox
    Friend WithEvents grpAddress As System.Windows.Forms.GroupBox
    Friend WithEvents rdoSelectNothing_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoSelectIPAddr_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoSelectSIPFax_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents lblSecurityLevel_Acs As System.Windows.Forms.Label
    Friend WithEvents lblUseSip As System.Windows.Forms.Label
    Friend WithEvents cmbSecurityLevel As System.Windows.Forms.ComboBox
    Friend WithEvents cmbDeviceAuthMethod As System.Windows.Forms.ComboBox
    Friend WithEvents lblDeviceAuthMethod_Acs As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.btnOK = New System.Windows.Forms.Button
        Me.grpAuth = New System.Windows.Forms.GroupBox
        Me.cmbDeviceAuthMethod = New System.Windows.Forms.ComboBox
        Me.lblDeviceAuthMethod_Acs = New System.Windows.Forms.Label
        Me.cmbSecurityLevel = New System.Windows.Forms.ComboBox
        Me.lblSecurityLevel_Acs = New System.Windows.Forms.Label
        Me.grpAddress = New System.Windows.Forms.GroupBox
        Me.lblUseSip = New System.Windows.Forms.Label
        Me.rdoSelectNothing_Acs = New System.Windows.Forms.RadioButton
        Me.rdoSelectIPAddr_Acs = New System.Windows.Forms.RadioButton
        Me.rdoSelectSIPFax_Acs = New System.Windows.Forms.RadioButton
        Me.grpAuth.SuspendLayout()
        Me.grpAddress.SuspendLayout()
        Me.SuspendLayout()
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "AdminToolHelp.chm"
        '
        'btnOK
        '
        Me.btnOK.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.btnOK.Location = New System.Drawing.Point(184, 288)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(108, 26)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "OK"
        '
        'grpAuth
        '
        Me.grpAuth.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.grpAuth.Controls.Add(Me.cmbDeviceAuthMethod)
        Me.grpAuth.Controls.Add(Me.lblDeviceAuthMethod_Acs)
        Me.grpAuth.Controls.Add(Me.cmbSecurityLevel)
        Me.grpAuth.Controls.Add(Me.lblSecurityLevel_Acs)
        Me.grpAuth.Location = New System.Drawing.Point(12, 16)
        Me.grpAuth.Name = "grpAuth"
        Me.grpAuth.Size = New System.Drawing.Size(448, 84)
        Me.grpAuth.TabIndex = 0
        Me.grpAuth.TabStop = False
        Me.grpAuth.Text = "認証設定オプション"
        '
        'cmbDeviceAuthMethod
        '
        Me.cmbDeviceAuthMethod.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.cmbDeviceAuthMethod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDeviceAuthMethod.DropDownWidth = 280
        Me.cmbDeviceAuthMethod.Location = New System.Drawing.Point(180, 30)
        Me.cmbDeviceAuthMethod.Name = "cmbDeviceAuthMethod"
        Me.cmbDeviceAuthMethod.Size = New System.Drawing.Size(260, 20)
        Me.cmbDeviceAuthMethod.TabIndex = 1
        '
        'lblDeviceAuthMethod_Acs
        '
        Me.lblDeviceAuthMethod_Acs.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblDeviceAuthMethod_Acs.Location = New System.Drawing.Point(20, 30)
        Me.lblDeviceAuthMethod_Acs.Name = "lblDeviceAuthMethod_Acs"
        Me.lblDeviceAuthMethod_Acs.Size = New System.Drawing.Size(156, 30)
        Me.lblDeviceAuthMethod_Acs.TabIndex = 0
        Me.lblDeviceAuthMethod_Acs.Text = "認証方式"
        '
        'cmbSecurityLevel
        '
        Me.cmbSecurityLevel.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.cmbSecurityLevel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSecurityLevel.Location = New System.Drawing.Point(180, 62)
        Me.cmbSecurityLevel.Name = "cmbSecurityLevel"
        Me.cmbSecurityLevel.Size = New System.Drawing.Size(244, 20)
        Me.cmbSecurityLevel.TabIndex = 3
        '
        'lblSecurityLevel_Acs
        '
        Me.lblSecurityLevel_Acs.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblSecurityLevel_Acs.Location = New System.Drawing.Point(20, 64)
        Me.lblSecurityLevel_Acs.Name = "lblSecurityLevel_Acs"
        Me.lblSecurityLevel_Acs.Size = New System.Drawing.Size(156, 22)
        Me.lblSecurityLevel_Acs.TabIndex = 2
        Me.lblSecurityLevel_Acs.Text = "セキュリティレベル"
        '
        'grpAddress
        '
        Me.grpAddress.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.grpAddress.Controls.Add(Me.lblUseSip)
        Me.grpAddress.Controls.Add(Me.rdoSelectNothing_Acs)
        Me.grpAddress.Controls.Add(Me.rdoSelectIPAddr_Acs)
        Me.grpAddress.Controls.Add(Me.rdoSelectSIPFax_Acs)
        Me.grpAddress.Location = New System.Drawing.Point(12, 120)
        Me.grpAddress.Name = "grpAddress"
        Me.grpAddress.Size = New System.Drawing.Size(448, 148)
        Me.grpAddress.TabIndex = 1
        Me.grpAddress.TabStop = False
        Me.grpAddress.Text = "宛先設定オプション"
        '
        'lblUseSip
        '
        Me.lblUseSip.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblUseSip.Location = New System.Drawing.Point(20, 20)
        Me.lblUseSip.Name = "lblUseSip"
        Me.lblUseSip.Size = New System.Drawing.Size(420, 24)
        Me.lblUseSip.TabIndex = 0
        Me.lblUseSip.Text = "SIPファクス／IPアドレスファクスの使用許可"
        Me.lblUseSip.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'rdoSelectNothing_Acs
        '
        Me.rdoSelectNothing_Acs.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.rdoSelectNothing_Acs.Location = New System.Drawing.Point(40, 96)
        Me.rdoSelectNothing_Acs.Name = "rdoSelectNothing_Acs"
        Me.rdoSelectNothing_Acs.Size = New System.Drawing.Size(400, 24)
        Me.rdoSelectNothing_Acs.TabIndex = 3
        Me.rdoSelectNothing_Acs.Text = "どちらも使用しない"
        '
        'rdoSelectIPAddr_Acs
        '
        Me.rdoSelectIPAddr_Acs.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.rdoSelectIPAddr_Acs.Location = New System.Drawing.Point(40, 72)
        Me.rdoSelectIPAddr_Acs.Name = "rdoSelectIPAddr_Acs"
        Me.rdoSelectIPAddr_Acs.Size = New System.Drawing.Size(400, 24)
        Me.rdoSelectIPAddr_Acs.TabIndex = 2
        Me.rdoSelectIPAddr_Acs.Text = "IPアドレスファクスを使用する"
        '
        'rdoSelectSIPFax_Acs
        '
        Me.rdoSelectSIPFax_Acs.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.rdoSelectSIPFax_Acs.Location = New System.Drawing.Point(40, 48)
        Me.rdoSelectSIPFax_Acs.Name = "rdoSelectSIPFax_Acs"
        Me.rdoSelectSIPFax_Acs.Size = New System.Drawing.Size(400, 24)
        Me.rdoSelectSIPFax_Acs.TabIndex = 1
        Me.rdoSelectSIPFax_Acs.Text = "SIPファクスを使用する"
        '
        'FLocalFileSettingMs2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(472, 326)
        Me.Controls.Add(Me.grpAddress)
        Me.Controls.Add(Me.grpAuth)
        Me.Controls.Add(Me.btnOK)
        Me.Name = "FLocalFileSettingMs2"
        Me.Text = "装置オプション設定"
        Me.grpAuth.ResumeLayout(False)
        Me.grpAddress.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
