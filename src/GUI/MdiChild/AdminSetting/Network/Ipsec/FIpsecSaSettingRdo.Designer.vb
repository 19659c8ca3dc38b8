Namespace GUI.MdiChild.AdminSetting.Network.Ipsec
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FIpsecSaSettingRdo
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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
        Me.components = New System.ComponentModel.Container
        Me.pnlButtons = New System.Windows.Forms.Panel
        Me.lnkHelp = New System.Windows.Forms.LinkLabel
        Me.btnOK = New System.Windows.Forms.Button
        Me.lblNecessary = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.grpSecurityProtocol = New System.Windows.Forms.GroupBox
        Me.rdoSecurityProtocolEspAh_Acs = New System.Windows.Forms.RadioButton
        Me.rdoSecurityProtocolOff_Acs = New System.Windows.Forms.RadioButton
        Me.rdoSecurityProtocolAh_Acs = New System.Windows.Forms.RadioButton
        Me.rdoSecurityProtocolEsp_Acs = New System.Windows.Forms.RadioButton
        Me.grpEspEncryptionAlgorithm = New System.Windows.Forms.GroupBox
        Me.rdoEspEncryptionAlgorithmAesCbc_Acs = New System.Windows.Forms.RadioButton
        Me.rdoEspEncryptionAlgorithmAesCtr_Acs = New System.Windows.Forms.RadioButton
        Me.rdoEspEncryptionAlgorithmNull_Acs = New System.Windows.Forms.RadioButton
        Me.rdoEspEncryptionAlgorithmOff_Acs = New System.Windows.Forms.RadioButton
        Me.rdoEspEncryptionAlgorithmDesCbc_Acs = New System.Windows.Forms.RadioButton
        Me.rdoEspEncryptionAlgorithm3DesCbc_Acs = New System.Windows.Forms.RadioButton
        Me.grpEspAuthAlgorithm = New System.Windows.Forms.GroupBox
        Me.rdoEspAuthAlgorithmOff_Acs = New System.Windows.Forms.RadioButton
        Me.rdoEspAuthAlgorithmMd5_Acs = New System.Windows.Forms.RadioButton
        Me.rdoEspAuthAlgorithmSha1_Acs = New System.Windows.Forms.RadioButton
        Me.grpAhAuthAlgorithm = New System.Windows.Forms.GroupBox
        Me.rdoAhAuthAlgorithmOff_Acs = New System.Windows.Forms.RadioButton
        Me.rdoAhAuthAlgorithmMd5_Acs = New System.Windows.Forms.RadioButton
        Me.rdoAhAuthAlgorithmSha1_Acs = New System.Windows.Forms.RadioButton
        Me.pnlButtons.SuspendLayout()
        Me.grpSecurityProtocol.SuspendLayout()
        Me.grpEspEncryptionAlgorithm.SuspendLayout()
        Me.grpEspAuthAlgorithm.SuspendLayout()
        Me.grpAhAuthAlgorithm.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlButtons
        '
        Me.pnlButtons.Controls.Add(Me.lnkHelp)
        Me.pnlButtons.Controls.Add(Me.btnOK)
        Me.pnlButtons.Controls.Add(Me.lblNecessary)
        Me.pnlButtons.Controls.Add(Me.btnCancel)
        Me.pnlButtons.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlButtons.Location = New System.Drawing.Point(0, 358)
        Me.pnlButtons.Name = "pnlButtons"
        Me.pnlButtons.Size = New System.Drawing.Size(592, 48)
        Me.pnlButtons.TabIndex = 4
        '
        'lnkHelp
        '
        Me.lnkHelp.BackColor = System.Drawing.Color.Transparent
        Me.lnkHelp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lnkHelp.Location = New System.Drawing.Point(8, 8)
        Me.lnkHelp.Name = "lnkHelp"
        Me.lnkHelp.Size = New System.Drawing.Size(120, 32)
        Me.lnkHelp.TabIndex = 2
        Me.lnkHelp.TabStop = True
        Me.lnkHelp.Tag = "02611"
        Me.lnkHelp.Text = "ヘルプ(F1)"
        Me.lnkHelp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(356, 12)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(108, 26)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Tag = "02274"
        Me.btnOK.Text = "OK"
        '
        'lblNecessary
        '
        Me.lblNecessary.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNecessary.Location = New System.Drawing.Point(132, 8)
        Me.lblNecessary.Name = "lblNecessary"
        Me.lblNecessary.Size = New System.Drawing.Size(212, 32)
        Me.lblNecessary.TabIndex = 3
        Me.lblNecessary.Tag = "40689"
        Me.lblNecessary.Text = "*: 必須入力"
        Me.lblNecessary.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(472, 12)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(108, 26)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Tag = "02124"
        Me.btnCancel.Text = "キャンセル"
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = ""
        '
        'grpSecurityProtocol
        '
        Me.grpSecurityProtocol.Controls.Add(Me.rdoSecurityProtocolEspAh_Acs)
        Me.grpSecurityProtocol.Controls.Add(Me.rdoSecurityProtocolOff_Acs)
        Me.grpSecurityProtocol.Controls.Add(Me.rdoSecurityProtocolAh_Acs)
        Me.grpSecurityProtocol.Controls.Add(Me.rdoSecurityProtocolEsp_Acs)
        Me.grpSecurityProtocol.Location = New System.Drawing.Point(12, 20)
        Me.grpSecurityProtocol.Name = "grpSecurityProtocol"
        Me.grpSecurityProtocol.Size = New System.Drawing.Size(136, 320)
        Me.grpSecurityProtocol.TabIndex = 0
        Me.grpSecurityProtocol.TabStop = False
        Me.grpSecurityProtocol.Text = "セキュリティプロトコル"
        '
        'rdoSecurityProtocolEspAh_Acs
        '
        Me.rdoSecurityProtocolEspAh_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdoSecurityProtocolEspAh_Acs.Location = New System.Drawing.Point(12, 132)
        Me.rdoSecurityProtocolEspAh_Acs.Name = "rdoSecurityProtocolEspAh_Acs"
        Me.rdoSecurityProtocolEspAh_Acs.Size = New System.Drawing.Size(120, 28)
        Me.rdoSecurityProtocolEspAh_Acs.TabIndex = 3
        Me.rdoSecurityProtocolEspAh_Acs.Text = "ESP_AH"
        '
        'rdoSecurityProtocolOff_Acs
        '
        Me.rdoSecurityProtocolOff_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdoSecurityProtocolOff_Acs.Location = New System.Drawing.Point(12, 36)
        Me.rdoSecurityProtocolOff_Acs.Name = "rdoSecurityProtocolOff_Acs"
        Me.rdoSecurityProtocolOff_Acs.Size = New System.Drawing.Size(120, 28)
        Me.rdoSecurityProtocolOff_Acs.TabIndex = 0
        Me.rdoSecurityProtocolOff_Acs.Text = "使用しない"
        '
        'rdoSecurityProtocolAh_Acs
        '
        Me.rdoSecurityProtocolAh_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdoSecurityProtocolAh_Acs.Location = New System.Drawing.Point(12, 68)
        Me.rdoSecurityProtocolAh_Acs.Name = "rdoSecurityProtocolAh_Acs"
        Me.rdoSecurityProtocolAh_Acs.Size = New System.Drawing.Size(120, 28)
        Me.rdoSecurityProtocolAh_Acs.TabIndex = 1
        Me.rdoSecurityProtocolAh_Acs.Text = "AH"
        '
        'rdoSecurityProtocolEsp_Acs
        '
        Me.rdoSecurityProtocolEsp_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdoSecurityProtocolEsp_Acs.Location = New System.Drawing.Point(12, 100)
        Me.rdoSecurityProtocolEsp_Acs.Name = "rdoSecurityProtocolEsp_Acs"
        Me.rdoSecurityProtocolEsp_Acs.Size = New System.Drawing.Size(120, 28)
        Me.rdoSecurityProtocolEsp_Acs.TabIndex = 2
        Me.rdoSecurityProtocolEsp_Acs.Text = "ESP"
        '
        'grpEspEncryptionAlgorithm
        '
        Me.grpEspEncryptionAlgorithm.Controls.Add(Me.rdoEspEncryptionAlgorithmAesCbc_Acs)
        Me.grpEspEncryptionAlgorithm.Controls.Add(Me.rdoEspEncryptionAlgorithmAesCtr_Acs)
        Me.grpEspEncryptionAlgorithm.Controls.Add(Me.rdoEspEncryptionAlgorithmNull_Acs)
        Me.grpEspEncryptionAlgorithm.Controls.Add(Me.rdoEspEncryptionAlgorithmOff_Acs)
        Me.grpEspEncryptionAlgorithm.Controls.Add(Me.rdoEspEncryptionAlgorithmDesCbc_Acs)
        Me.grpEspEncryptionAlgorithm.Controls.Add(Me.rdoEspEncryptionAlgorithm3DesCbc_Acs)
        Me.grpEspEncryptionAlgorithm.Location = New System.Drawing.Point(156, 20)
        Me.grpEspEncryptionAlgorithm.Name = "grpEspEncryptionAlgorithm"
        Me.grpEspEncryptionAlgorithm.Size = New System.Drawing.Size(136, 320)
        Me.grpEspEncryptionAlgorithm.TabIndex = 1
        Me.grpEspEncryptionAlgorithm.TabStop = False
        Me.grpEspEncryptionAlgorithm.Text = "Esp暗号化アルゴリズム"
        '
        'rdoEspEncryptionAlgorithmAesCbc_Acs
        '
        Me.rdoEspEncryptionAlgorithmAesCbc_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdoEspEncryptionAlgorithmAesCbc_Acs.Location = New System.Drawing.Point(12, 132)
        Me.rdoEspEncryptionAlgorithmAesCbc_Acs.Name = "rdoEspEncryptionAlgorithmAesCbc_Acs"
        Me.rdoEspEncryptionAlgorithmAesCbc_Acs.Size = New System.Drawing.Size(120, 28)
        Me.rdoEspEncryptionAlgorithmAesCbc_Acs.TabIndex = 3
        Me.rdoEspEncryptionAlgorithmAesCbc_Acs.Text = "AES_CBC"
        '
        'rdoEspEncryptionAlgorithmAesCtr_Acs
        '
        Me.rdoEspEncryptionAlgorithmAesCtr_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdoEspEncryptionAlgorithmAesCtr_Acs.Location = New System.Drawing.Point(12, 164)
        Me.rdoEspEncryptionAlgorithmAesCtr_Acs.Name = "rdoEspEncryptionAlgorithmAesCtr_Acs"
        Me.rdoEspEncryptionAlgorithmAesCtr_Acs.Size = New System.Drawing.Size(120, 28)
        Me.rdoEspEncryptionAlgorithmAesCtr_Acs.TabIndex = 4
        Me.rdoEspEncryptionAlgorithmAesCtr_Acs.Text = "AES_CTR"
        '
        'rdoEspEncryptionAlgorithmNull_Acs
        '
        Me.rdoEspEncryptionAlgorithmNull_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdoEspEncryptionAlgorithmNull_Acs.Location = New System.Drawing.Point(12, 196)
        Me.rdoEspEncryptionAlgorithmNull_Acs.Name = "rdoEspEncryptionAlgorithmNull_Acs"
        Me.rdoEspEncryptionAlgorithmNull_Acs.Size = New System.Drawing.Size(120, 28)
        Me.rdoEspEncryptionAlgorithmNull_Acs.TabIndex = 5
        Me.rdoEspEncryptionAlgorithmNull_Acs.Text = "NULL"
        '
        'rdoEspEncryptionAlgorithmOff_Acs
        '
        Me.rdoEspEncryptionAlgorithmOff_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdoEspEncryptionAlgorithmOff_Acs.Location = New System.Drawing.Point(12, 36)
        Me.rdoEspEncryptionAlgorithmOff_Acs.Name = "rdoEspEncryptionAlgorithmOff_Acs"
        Me.rdoEspEncryptionAlgorithmOff_Acs.Size = New System.Drawing.Size(120, 28)
        Me.rdoEspEncryptionAlgorithmOff_Acs.TabIndex = 0
        Me.rdoEspEncryptionAlgorithmOff_Acs.Text = "使用しない"
        '
        'rdoEspEncryptionAlgorithmDesCbc_Acs
        '
        Me.rdoEspEncryptionAlgorithmDesCbc_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdoEspEncryptionAlgorithmDesCbc_Acs.Location = New System.Drawing.Point(12, 68)
        Me.rdoEspEncryptionAlgorithmDesCbc_Acs.Name = "rdoEspEncryptionAlgorithmDesCbc_Acs"
        Me.rdoEspEncryptionAlgorithmDesCbc_Acs.Size = New System.Drawing.Size(120, 28)
        Me.rdoEspEncryptionAlgorithmDesCbc_Acs.TabIndex = 1
        Me.rdoEspEncryptionAlgorithmDesCbc_Acs.Text = "DES_CBC"
        '
        'rdoEspEncryptionAlgorithm3DesCbc_Acs
        '
        Me.rdoEspEncryptionAlgorithm3DesCbc_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdoEspEncryptionAlgorithm3DesCbc_Acs.Location = New System.Drawing.Point(12, 100)
        Me.rdoEspEncryptionAlgorithm3DesCbc_Acs.Name = "rdoEspEncryptionAlgorithm3DesCbc_Acs"
        Me.rdoEspEncryptionAlgorithm3DesCbc_Acs.Size = New System.Drawing.Size(120, 28)
        Me.rdoEspEncryptionAlgorithm3DesCbc_Acs.TabIndex = 2
        Me.rdoEspEncryptionAlgorithm3DesCbc_Acs.Text = "3DES_CBC"
        '
        'grpEspAuthAlgorithm
        '
        Me.grpEspAuthAlgorithm.Controls.Add(Me.rdoEspAuthAlgorithmOff_Acs)
        Me.grpEspAuthAlgorithm.Controls.Add(Me.rdoEspAuthAlgorithmMd5_Acs)
        Me.grpEspAuthAlgorithm.Controls.Add(Me.rdoEspAuthAlgorithmSha1_Acs)
        Me.grpEspAuthAlgorithm.Location = New System.Drawing.Point(300, 20)
        Me.grpEspAuthAlgorithm.Name = "grpEspAuthAlgorithm"
        Me.grpEspAuthAlgorithm.Size = New System.Drawing.Size(136, 320)
        Me.grpEspAuthAlgorithm.TabIndex = 2
        Me.grpEspAuthAlgorithm.TabStop = False
        Me.grpEspAuthAlgorithm.Text = "ESP認証アルゴリズム"
        '
        'rdoEspAuthAlgorithmOff_Acs
        '
        Me.rdoEspAuthAlgorithmOff_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdoEspAuthAlgorithmOff_Acs.Location = New System.Drawing.Point(12, 40)
        Me.rdoEspAuthAlgorithmOff_Acs.Name = "rdoEspAuthAlgorithmOff_Acs"
        Me.rdoEspAuthAlgorithmOff_Acs.Size = New System.Drawing.Size(120, 28)
        Me.rdoEspAuthAlgorithmOff_Acs.TabIndex = 0
        Me.rdoEspAuthAlgorithmOff_Acs.Text = "使用しない"
        '
        'rdoEspAuthAlgorithmMd5_Acs
        '
        Me.rdoEspAuthAlgorithmMd5_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdoEspAuthAlgorithmMd5_Acs.Location = New System.Drawing.Point(12, 72)
        Me.rdoEspAuthAlgorithmMd5_Acs.Name = "rdoEspAuthAlgorithmMd5_Acs"
        Me.rdoEspAuthAlgorithmMd5_Acs.Size = New System.Drawing.Size(120, 28)
        Me.rdoEspAuthAlgorithmMd5_Acs.TabIndex = 1
        Me.rdoEspAuthAlgorithmMd5_Acs.Text = "MD5"
        '
        'rdoEspAuthAlgorithmSha1_Acs
        '
        Me.rdoEspAuthAlgorithmSha1_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdoEspAuthAlgorithmSha1_Acs.Location = New System.Drawing.Point(12, 104)
        Me.rdoEspAuthAlgorithmSha1_Acs.Name = "rdoEspAuthAlgorithmSha1_Acs"
        Me.rdoEspAuthAlgorithmSha1_Acs.Size = New System.Drawing.Size(120, 28)
        Me.rdoEspAuthAlgorithmSha1_Acs.TabIndex = 2
        Me.rdoEspAuthAlgorithmSha1_Acs.Text = "SHA1"
        '
        'grpAhAuthAlgorithm
        '
        Me.grpAhAuthAlgorithm.Controls.Add(Me.rdoAhAuthAlgorithmOff_Acs)
        Me.grpAhAuthAlgorithm.Controls.Add(Me.rdoAhAuthAlgorithmMd5_Acs)
        Me.grpAhAuthAlgorithm.Controls.Add(Me.rdoAhAuthAlgorithmSha1_Acs)
        Me.grpAhAuthAlgorithm.Location = New System.Drawing.Point(444, 20)
        Me.grpAhAuthAlgorithm.Name = "grpAhAuthAlgorithm"
        Me.grpAhAuthAlgorithm.Size = New System.Drawing.Size(136, 320)
        Me.grpAhAuthAlgorithm.TabIndex = 3
        Me.grpAhAuthAlgorithm.TabStop = False
        Me.grpAhAuthAlgorithm.Text = "AH認証アルゴリズム"
        '
        'rdoAhAuthAlgorithmOff_Acs
        '
        Me.rdoAhAuthAlgorithmOff_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdoAhAuthAlgorithmOff_Acs.Location = New System.Drawing.Point(12, 40)
        Me.rdoAhAuthAlgorithmOff_Acs.Name = "rdoAhAuthAlgorithmOff_Acs"
        Me.rdoAhAuthAlgorithmOff_Acs.Size = New System.Drawing.Size(120, 28)
        Me.rdoAhAuthAlgorithmOff_Acs.TabIndex = 0
        Me.rdoAhAuthAlgorithmOff_Acs.Text = "使用しない"
        '
        'rdoAhAuthAlgorithmMd5_Acs
        '
        Me.rdoAhAuthAlgorithmMd5_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdoAhAuthAlgorithmMd5_Acs.Location = New System.Drawing.Point(12, 72)
        Me.rdoAhAuthAlgorithmMd5_Acs.Name = "rdoAhAuthAlgorithmMd5_Acs"
        Me.rdoAhAuthAlgorithmMd5_Acs.Size = New System.Drawing.Size(120, 28)
        Me.rdoAhAuthAlgorithmMd5_Acs.TabIndex = 1
        Me.rdoAhAuthAlgorithmMd5_Acs.Text = "MD5"
        '
        'rdoAhAuthAlgorithmSha1_Acs
        '
        Me.rdoAhAuthAlgorithmSha1_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdoAhAuthAlgorithmSha1_Acs.Location = New System.Drawing.Point(12, 104)
        Me.rdoAhAuthAlgorithmSha1_Acs.Name = "rdoAhAuthAlgorithmSha1_Acs"
        Me.rdoAhAuthAlgorithmSha1_Acs.Size = New System.Drawing.Size(120, 28)
        Me.rdoAhAuthAlgorithmSha1_Acs.TabIndex = 2
        Me.rdoAhAuthAlgorithmSha1_Acs.Text = "SHA1"
        '
        'FIpsecSaSettingRdo
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(592, 406)
        Me.Controls.Add(Me.grpAhAuthAlgorithm)
        Me.Controls.Add(Me.grpEspAuthAlgorithm)
        Me.Controls.Add(Me.grpSecurityProtocol)
        Me.Controls.Add(Me.pnlButtons)
        Me.Controls.Add(Me.grpEspEncryptionAlgorithm)
        Me.HelpProvider1.SetHelpKeyword(Me, "/data/PSDA_1deviceAdminNetIPSec.html#SA")
        Me.Name = "FIpsecSaSettingRdo"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "FIpsecSaRdo"
        Me.pnlButtons.ResumeLayout(False)
        Me.grpSecurityProtocol.ResumeLayout(False)
        Me.grpEspEncryptionAlgorithm.ResumeLayout(False)
        Me.grpEspAuthAlgorithm.ResumeLayout(False)
        Me.grpAhAuthAlgorithm.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlButtons As System.Windows.Forms.Panel
    Public WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents lnkHelp As System.Windows.Forms.LinkLabel
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents lblNecessary As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents grpSecurityProtocol As System.Windows.Forms.GroupBox
    Friend WithEvents grpEspEncryptionAlgorithm As System.Windows.Forms.GroupBox
    Friend WithEvents grpEspAuthAlgorithm As System.Windows.Forms.GroupBox
    Friend WithEvents grpAhAuthAlgorithm As System.Windows.Forms.GroupBox
    Friend WithEvents rdoSecurityProtocolEsp_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoSecurityProtocolAh_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoSecurityProtocolOff_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoEspEncryptionAlgorithmOff_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoEspEncryptionAlgorithmDesCbc_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoEspEncryptionAlgorithm3DesCbc_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoEspEncryptionAlgorithmAesCbc_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoEspEncryptionAlgorithmAesCtr_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoEspEncryptionAlgorithmNull_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoSecurityProtocolEspAh_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoEspAuthAlgorithmOff_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoEspAuthAlgorithmMd5_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoEspAuthAlgorithmSha1_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoAhAuthAlgorithmOff_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoAhAuthAlgorithmMd5_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoAhAuthAlgorithmSha1_Acs As System.Windows.Forms.RadioButton
End Class
End Namespace
