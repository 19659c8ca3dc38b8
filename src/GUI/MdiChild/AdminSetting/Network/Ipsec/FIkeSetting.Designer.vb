Namespace GUI.MdiChild.AdminSetting.Network.Ipsec
Partial Class FIkeSetting
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents lnkHelp As System.Windows.Forms.LinkLabel
    Friend WithEvents lblNecessary As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents pnlButtons As System.Windows.Forms.Panel
    Friend WithEvents lblEncryptionAlgorithm_Acs As System.Windows.Forms.Label
    Friend WithEvents cmbEncryptionAlgorithm As System.Windows.Forms.ComboBox
    Friend WithEvents lblAuthenticationAlgorithm_Acs As System.Windows.Forms.Label
    Friend WithEvents cmbAuthenticationAlgorithm As System.Windows.Forms.ComboBox
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.lnkHelp = New System.Windows.Forms.LinkLabel()
        Me.lblNecessary = New System.Windows.Forms.Label()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.pnlButtons = New System.Windows.Forms.Panel()
        Me.lblEncryptionAlgorithm_Acs = New System.Windows.Forms.Label()
        Me.cmbEncryptionAlgorithm = New System.Windows.Forms.ComboBox()
        Me.lblAuthenticationAlgorithm_Acs = New System.Windows.Forms.Label()
        Me.cmbAuthenticationAlgorithm = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = ""
        '
        'lnkHelp
        '
        Me.lnkHelp.BackColor = System.Drawing.Color.Transparent
        Me.lnkHelp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lnkHelp.Location = New System.Drawing.Point(8, 288)
        Me.lnkHelp.Name = "lnkHelp"
        Me.lnkHelp.Size = New System.Drawing.Size(120, 32)
        Me.lnkHelp.TabIndex = 7
        Me.lnkHelp.TabStop = True
        Me.lnkHelp.Tag = "02611"
        Me.lnkHelp.Text = "ヘルプ(F1)"
        Me.lnkHelp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNecessary
        '
        Me.lblNecessary.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNecessary.Location = New System.Drawing.Point(132, 288)
        Me.lblNecessary.Name = "lblNecessary"
        Me.lblNecessary.Size = New System.Drawing.Size(100, 28)
        Me.lblNecessary.TabIndex = 8
        Me.lblNecessary.Tag = "40689"
        Me.lblNecessary.Text = "*: 必須入力"
        Me.lblNecessary.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(240, 292)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(108, 26)
        Me.btnOK.TabIndex = 5
        Me.btnOK.Tag = "02274"
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(356, 292)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(108, 26)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Tag = "02124"
        Me.btnCancel.Text = "キャンセル"
        '
        'pnlButtons
        '
        Me.pnlButtons.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlButtons.Location = New System.Drawing.Point(0, 278)
        Me.pnlButtons.Name = "pnlButtons"
        Me.pnlButtons.Size = New System.Drawing.Size(472, 48)
        Me.pnlButtons.TabIndex = 9
        '
        'lblEncryptionAlgorithm_Acs
        '
        Me.lblEncryptionAlgorithm_Acs.Location = New System.Drawing.Point(16, 44)
        Me.lblEncryptionAlgorithm_Acs.Name = "lblEncryptionAlgorithm_Acs"
        Me.lblEncryptionAlgorithm_Acs.Size = New System.Drawing.Size(180, 32)
        Me.lblEncryptionAlgorithm_Acs.TabIndex = 1
        Me.lblEncryptionAlgorithm_Acs.Text = "暗号化アルゴリズム"
        '
        'cmbEncryptionAlgorithm
        '
        Me.cmbEncryptionAlgorithm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEncryptionAlgorithm.Location = New System.Drawing.Point(200, 40)
        Me.cmbEncryptionAlgorithm.Name = "cmbEncryptionAlgorithm"
        Me.cmbEncryptionAlgorithm.Size = New System.Drawing.Size(240, 20)
        Me.cmbEncryptionAlgorithm.TabIndex = 2
        '
        'lblAuthenticationAlgorithm_Acs
        '
        Me.lblAuthenticationAlgorithm_Acs.Location = New System.Drawing.Point(16, 84)
        Me.lblAuthenticationAlgorithm_Acs.Name = "lblAuthenticationAlgorithm_Acs"
        Me.lblAuthenticationAlgorithm_Acs.Size = New System.Drawing.Size(180, 32)
        Me.lblAuthenticationAlgorithm_Acs.TabIndex = 3
        Me.lblAuthenticationAlgorithm_Acs.Text = "認証アルゴリズム"
        '
        'cmbAuthenticationAlgorithm
        '
        Me.cmbAuthenticationAlgorithm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAuthenticationAlgorithm.Location = New System.Drawing.Point(200, 80)
        Me.cmbAuthenticationAlgorithm.Name = "cmbAuthenticationAlgorithm"
        Me.cmbAuthenticationAlgorithm.Size = New System.Drawing.Size(240, 20)
        Me.cmbAuthenticationAlgorithm.TabIndex = 4
        '
        'FIkeSetting
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(472, 326)
        Me.Controls.Add(Me.lblAuthenticationAlgorithm_Acs)
        Me.Controls.Add(Me.cmbAuthenticationAlgorithm)
        Me.Controls.Add(Me.lblEncryptionAlgorithm_Acs)
        Me.Controls.Add(Me.cmbEncryptionAlgorithm)
        Me.Controls.Add(Me.lnkHelp)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lblNecessary)
        Me.Controls.Add(Me.pnlButtons)
        Me.HelpProvider1.SetHelpKeyword(Me, "/data/PSDA_1deviceAdminNetIPSec.html#IKE")
        Me.Name = "FIkeSetting"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "Ipsec情報 - IKE情報リスト"
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
