Namespace GUI.MdiChild.AdminSetting.Network.Ipsec
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FPfsSetting
#Region "Windows フォーム デザイナ生成コード "
    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Friend WithEvents lnkHelp As System.Windows.Forms.LinkLabel
    Friend WithEvents lblNecessary As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents pnlButtons As System.Windows.Forms.Panel
    Friend WithEvents lblAddress_Acs As System.Windows.Forms.Label
    Friend WithEvents lblPreSharedKey_Acs As System.Windows.Forms.Label
    Friend WithEvents chkPerfectForwardSecrecy_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents lblCapsuleMode_Acs As System.Windows.Forms.Label
    Friend WithEvents cmbCapsuleMode As System.Windows.Forms.ComboBox
    Friend WithEvents txtAddress As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
    Friend WithEvents txtPreSharedKey As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.lnkHelp = New System.Windows.Forms.LinkLabel
        Me.lblNecessary = New System.Windows.Forms.Label
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.pnlButtons = New System.Windows.Forms.Panel
        Me.lblAddress_Acs = New System.Windows.Forms.Label
        Me.lblPreSharedKey_Acs = New System.Windows.Forms.Label
        Me.chkPerfectForwardSecrecy_Acs = New System.Windows.Forms.CheckBox
        Me.lblCapsuleMode_Acs = New System.Windows.Forms.Label
        Me.cmbCapsuleMode = New System.Windows.Forms.ComboBox
        Me.txtAddress = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
        Me.txtPreSharedKey = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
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
        Me.lnkHelp.Size = New System.Drawing.Size(112, 32)
        Me.lnkHelp.TabIndex = 10
        Me.lnkHelp.TabStop = True
        Me.lnkHelp.Tag = "02611"
        Me.lnkHelp.Text = "ヘルプ(F1)"
        Me.lnkHelp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNecessary
        '
        Me.lblNecessary.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNecessary.Location = New System.Drawing.Point(124, 288)
        Me.lblNecessary.Name = "lblNecessary"
        Me.lblNecessary.Size = New System.Drawing.Size(112, 32)
        Me.lblNecessary.TabIndex = 11
        Me.lblNecessary.Tag = "40689"
        Me.lblNecessary.Text = "*: 必須入力"
        Me.lblNecessary.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(240, 292)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(108, 26)
        Me.btnOK.TabIndex = 8
        Me.btnOK.Tag = "02274"
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(356, 292)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(108, 26)
        Me.btnCancel.TabIndex = 9
        Me.btnCancel.Tag = "02124"
        Me.btnCancel.Text = "キャンセル"
        '
        'pnlButtons
        '
        Me.pnlButtons.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlButtons.Location = New System.Drawing.Point(0, 278)
        Me.pnlButtons.Name = "pnlButtons"
        Me.pnlButtons.Size = New System.Drawing.Size(472, 48)
        Me.pnlButtons.TabIndex = 12
        '
        'lblAddress_Acs
        '
        Me.lblAddress_Acs.Location = New System.Drawing.Point(28, 80)
        Me.lblAddress_Acs.Name = "lblAddress_Acs"
        Me.lblAddress_Acs.Size = New System.Drawing.Size(180, 32)
        Me.lblAddress_Acs.TabIndex = 2
        Me.lblAddress_Acs.Text = "IPアドレス"
        '
        'lblPreSharedKey_Acs
        '
        Me.lblPreSharedKey_Acs.Location = New System.Drawing.Point(28, 120)
        Me.lblPreSharedKey_Acs.Name = "lblPreSharedKey_Acs"
        Me.lblPreSharedKey_Acs.Size = New System.Drawing.Size(180, 32)
        Me.lblPreSharedKey_Acs.TabIndex = 4
        Me.lblPreSharedKey_Acs.Text = "Pre-SharedKey文字列"
        '
        'chkPerfectForwardSecrecy_Acs
        '
        Me.chkPerfectForwardSecrecy_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkPerfectForwardSecrecy_Acs.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chkPerfectForwardSecrecy_Acs.Location = New System.Drawing.Point(12, 24)
        Me.chkPerfectForwardSecrecy_Acs.Name = "chkPerfectForwardSecrecy_Acs"
        Me.chkPerfectForwardSecrecy_Acs.Size = New System.Drawing.Size(452, 36)
        Me.chkPerfectForwardSecrecy_Acs.TabIndex = 1
        Me.chkPerfectForwardSecrecy_Acs.Text = "Perfect Forward Secrecy使用設定を設定する"
        Me.chkPerfectForwardSecrecy_Acs.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblCapsuleMode_Acs
        '
        Me.lblCapsuleMode_Acs.Location = New System.Drawing.Point(28, 160)
        Me.lblCapsuleMode_Acs.Name = "lblCapsuleMode_Acs"
        Me.lblCapsuleMode_Acs.Size = New System.Drawing.Size(180, 32)
        Me.lblCapsuleMode_Acs.TabIndex = 6
        Me.lblCapsuleMode_Acs.Text = "カプセル化モード"
        '
        'cmbCapsuleMode
        '
        Me.cmbCapsuleMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCapsuleMode.Location = New System.Drawing.Point(212, 156)
        Me.cmbCapsuleMode.Name = "cmbCapsuleMode"
        Me.cmbCapsuleMode.Size = New System.Drawing.Size(248, 20)
        Me.cmbCapsuleMode.TabIndex = 7
        '
        'txtAddress
        '
        Me.txtAddress.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAddress.Location = New System.Drawing.Point(212, 76)
        Me.txtAddress.MaxLength = 32767
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtAddress.Size = New System.Drawing.Size(248, 20)
        Me.txtAddress.SupplementText = "Label1"
        Me.txtAddress.TabIndex = 3
        Me.txtAddress.TextReadOnly = False
        '
        'txtPreSharedKey
        '
        Me.txtPreSharedKey.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPreSharedKey.Location = New System.Drawing.Point(212, 116)
        Me.txtPreSharedKey.MaxLength = 32767
        Me.txtPreSharedKey.Name = "txtPreSharedKey"
        Me.txtPreSharedKey.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtPreSharedKey.Size = New System.Drawing.Size(248, 20)
        Me.txtPreSharedKey.SupplementText = "Label1"
        Me.txtPreSharedKey.TabIndex = 5
        Me.txtPreSharedKey.TextReadOnly = False
        '
        'FPfsSetting
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(472, 326)
        Me.Controls.Add(Me.txtPreSharedKey)
        Me.Controls.Add(Me.txtAddress)
        Me.Controls.Add(Me.lblCapsuleMode_Acs)
        Me.Controls.Add(Me.cmbCapsuleMode)
        Me.Controls.Add(Me.chkPerfectForwardSecrecy_Acs)
        Me.Controls.Add(Me.lblPreSharedKey_Acs)
        Me.Controls.Add(Me.lblAddress_Acs)
        Me.Controls.Add(Me.lnkHelp)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lblNecessary)
        Me.Controls.Add(Me.pnlButtons)
        Me.HelpProvider1.SetHelpKeyword(Me, "/data/PSDA_1deviceAdminNetIPSec.html#DEST")
        Me.Name = "FPfsSetting"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "Ipsec情報 - Perfect Forward Secrecy情報リスト"
        Me.ResumeLayout(False)

    End Sub

#End Region
End Class
End Namespace
