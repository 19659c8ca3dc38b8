Namespace GUI.MdiChild.AdminSetting.Network
Partial Class MfpEmailPopSetting
    Inherits DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AbstractMfpView

    'Form はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer
    Friend WithEvents pnlLeft As System.Windows.Forms.Panel
    Friend WithEvents pnlMode As System.Windows.Forms.Panel
    Friend WithEvents pnlDetail As System.Windows.Forms.Panel
    Friend WithEvents grpSetting As System.Windows.Forms.GroupBox
    Friend WithEvents lblDetail As System.Windows.Forms.Label
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents lstSetting As System.Windows.Forms.ListView
    Friend WithEvents pnlRight As System.Windows.Forms.Panel
    Friend WithEvents lblTitle_Acs As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents UCtlAdminCombo1 As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
    Friend WithEvents ctlMailReceivePortNo As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlMailReceiveServerAddress As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlMailReceiveEnable As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend WithEvents ctlMailReceiveApop As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend WithEvents ctlMailReceiveTimeOut As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
    Friend WithEvents ctlMailReceiveUserSslTsl As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckText
    Friend WithEvents ctlMailReceiveUserName As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminNamePassword
    Friend WithEvents ctlMailReceiveAutoReceive As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckText
    Friend WithEvents ctlMailReceiveCheckCertificate As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckCertificate
    Friend WithEvents ctlMailReceiveMdnResult As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlLeft = New System.Windows.Forms.Panel
        Me.pnlMode = New System.Windows.Forms.Panel
        Me.lblName = New System.Windows.Forms.Label
        Me.pnlDetail = New System.Windows.Forms.Panel
        Me.grpSetting = New System.Windows.Forms.GroupBox
        Me.ctlMailReceiveMdnResult = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
        Me.ctlMailReceiveAutoReceive = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckText
        Me.ctlMailReceiveUserName = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminNamePassword
        Me.ctlMailReceiveUserSslTsl = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckText
        Me.ctlMailReceiveTimeOut = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
        Me.UCtlAdminCombo1 = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
        Me.ctlMailReceiveApop = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
        Me.ctlMailReceivePortNo = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
        Me.ctlMailReceiveServerAddress = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
        Me.ctlMailReceiveEnable = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
        Me.lblDetail = New System.Windows.Forms.Label
        Me.Splitter1 = New System.Windows.Forms.Splitter
        Me.lstSetting = New System.Windows.Forms.ListView
        Me.pnlRight = New System.Windows.Forms.Panel
        Me.lblTitle_Acs = New System.Windows.Forms.Label
        Me.ctlMailReceiveCheckCertificate = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckCertificate
        Me.pnlMode.SuspendLayout()
        Me.pnlDetail.SuspendLayout()
        Me.grpSetting.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlLeft
        '
        Me.pnlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlLeft.Location = New System.Drawing.Point(0, 32)
        Me.pnlLeft.Name = "pnlLeft"
        Me.pnlLeft.Size = New System.Drawing.Size(12, 648)
        Me.pnlLeft.TabIndex = 9
        '
        'pnlMode
        '
        Me.pnlMode.Controls.Add(Me.lblName)
        Me.pnlMode.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlMode.Location = New System.Drawing.Point(0, 0)
        Me.pnlMode.Name = "pnlMode"
        Me.pnlMode.Size = New System.Drawing.Size(792, 32)
        Me.pnlMode.TabIndex = 8
        '
        'lblName
        '
        Me.lblName.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblName.Location = New System.Drawing.Point(4, 8)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(783, 20)
        Me.lblName.TabIndex = 0
        Me.lblName.Text = "E-Mail(POP)設定"
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlDetail
        '
        Me.pnlDetail.Controls.Add(Me.grpSetting)
        Me.pnlDetail.Controls.Add(Me.lblDetail)
        Me.pnlDetail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlDetail.Location = New System.Drawing.Point(12, 224)
        Me.pnlDetail.Name = "pnlDetail"
        Me.pnlDetail.Size = New System.Drawing.Size(768, 456)
        Me.pnlDetail.TabIndex = 14
        '
        'grpSetting
        '
        Me.grpSetting.Controls.Add(Me.ctlMailReceiveCheckCertificate)
        Me.grpSetting.Controls.Add(Me.ctlMailReceiveMdnResult)
        Me.grpSetting.Controls.Add(Me.ctlMailReceiveAutoReceive)
        Me.grpSetting.Controls.Add(Me.ctlMailReceiveUserName)
        Me.grpSetting.Controls.Add(Me.ctlMailReceiveUserSslTsl)
        Me.grpSetting.Controls.Add(Me.ctlMailReceiveTimeOut)
        Me.grpSetting.Controls.Add(Me.UCtlAdminCombo1)
        Me.grpSetting.Controls.Add(Me.ctlMailReceiveApop)
        Me.grpSetting.Controls.Add(Me.ctlMailReceivePortNo)
        Me.grpSetting.Controls.Add(Me.ctlMailReceiveServerAddress)
        Me.grpSetting.Controls.Add(Me.ctlMailReceiveEnable)
        Me.grpSetting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpSetting.Location = New System.Drawing.Point(0, 20)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(768, 436)
        Me.grpSetting.TabIndex = 6
        Me.grpSetting.TabStop = False
        '
        'ctlMailReceiveMdnResult
        '
        Me.ctlMailReceiveMdnResult.HelpText = "MDN応答の有効・無効を設定します。"
        Me.ctlMailReceiveMdnResult.Location = New System.Drawing.Point(252, 16)
        Me.ctlMailReceiveMdnResult.Name = "ctlMailReceiveMdnResult"
        Me.ctlMailReceiveMdnResult.Size = New System.Drawing.Size(232, 80)
        Me.ctlMailReceiveMdnResult.TabIndex = 15
        Me.ctlMailReceiveMdnResult.TitleText = "MDN応答"
        '
        'ctlMailReceiveAutoReceive
        '
        Me.ctlMailReceiveAutoReceive.CheckText = "自動到着チェックを有効にする"
        Me.ctlMailReceiveAutoReceive.HelpText = "自動到着チェックの有効・無効を設定し、有効に設定した時のポーリング時間を入力します。"
        Me.ctlMailReceiveAutoReceive.LabelText = "ポーリング時間"
        Me.ctlMailReceiveAutoReceive.Location = New System.Drawing.Point(248, 104)
        Me.ctlMailReceiveAutoReceive.Name = "ctlMailReceiveAutoReceive"
        Me.ctlMailReceiveAutoReceive.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlMailReceiveAutoReceive.Size = New System.Drawing.Size(512, 100)
        Me.ctlMailReceiveAutoReceive.TabIndex = 14
        '
        'ctlMailReceiveUserName
        '
        Me.ctlMailReceiveUserName.HelpText = "ユーザ名、パスワードを入力します。"
        Me.ctlMailReceiveUserName.Location = New System.Drawing.Point(248, 312)
        Me.ctlMailReceiveUserName.Name = "ctlMailReceiveUserName"
        Me.ctlMailReceiveUserName.Size = New System.Drawing.Size(508, 116)
        Me.ctlMailReceiveUserName.TabIndex = 13
        Me.ctlMailReceiveUserName.TitleEnablePassword = "パスワードを設定する"
        Me.ctlMailReceiveUserName.TitleTextPassword = "パスワード"
        Me.ctlMailReceiveUserName.TitleTextUserName = "ユーザ名"
        '
        'ctlMailReceiveUserSslTsl
        '
        Me.ctlMailReceiveUserSslTsl.CheckText = "SSL使用"
        Me.ctlMailReceiveUserSslTsl.HelpText = "SSLの使用有無を設定します。SSLを使用する場合は、チェックボックスにチェックを入れ、ポート番号（SSL)を設定してください。"
        Me.ctlMailReceiveUserSslTsl.LabelText = "ポート番号（SSL）"
        Me.ctlMailReceiveUserSslTsl.Location = New System.Drawing.Point(248, 208)
        Me.ctlMailReceiveUserSslTsl.Name = "ctlMailReceiveUserSslTsl"
        Me.ctlMailReceiveUserSslTsl.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlMailReceiveUserSslTsl.Size = New System.Drawing.Size(508, 100)
        Me.ctlMailReceiveUserSslTsl.TabIndex = 12
        '
        'ctlMailReceiveTimeOut
        '
        Me.ctlMailReceiveTimeOut.HelpText = "接続タイムアウト時間を設定します。(30-300秒）"
        Me.ctlMailReceiveTimeOut.Location = New System.Drawing.Point(492, 16)
        Me.ctlMailReceiveTimeOut.Name = "ctlMailReceiveTimeOut"
        Me.ctlMailReceiveTimeOut.Size = New System.Drawing.Size(240, 100)
        Me.ctlMailReceiveTimeOut.TabIndex = 9
        Me.ctlMailReceiveTimeOut.TitleText = "接続タイムアウト"
        '
        'UCtlAdminCombo1
        '
        Me.UCtlAdminCombo1.HelpText = ""
        Me.UCtlAdminCombo1.Location = New System.Drawing.Point(588, 280)
        Me.UCtlAdminCombo1.Name = "UCtlAdminCombo1"
        Me.UCtlAdminCombo1.Size = New System.Drawing.Size(4, 4)
        Me.UCtlAdminCombo1.TabIndex = 8
        Me.UCtlAdminCombo1.TitleText = "Label1"
        '
        'ctlMailReceiveApop
        '
        Me.ctlMailReceiveApop.HelpText = "APOP認証の有効・無効を設定します。"
        Me.ctlMailReceiveApop.Location = New System.Drawing.Point(4, 308)
        Me.ctlMailReceiveApop.Name = "ctlMailReceiveApop"
        Me.ctlMailReceiveApop.Size = New System.Drawing.Size(240, 80)
        Me.ctlMailReceiveApop.TabIndex = 7
        Me.ctlMailReceiveApop.TitleText = "APOP認証"
        '
        'ctlMailReceivePortNo
        '
        Me.ctlMailReceivePortNo.HelpText = "POPｻｰﾊﾞのポート番号を指定します。(1-65535)"
        Me.ctlMailReceivePortNo.Location = New System.Drawing.Point(4, 204)
        Me.ctlMailReceivePortNo.Name = "ctlMailReceivePortNo"
        Me.ctlMailReceivePortNo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlMailReceivePortNo.Size = New System.Drawing.Size(240, 100)
        Me.ctlMailReceivePortNo.TabIndex = 2
        Me.ctlMailReceivePortNo.TitleText = "ポート番号"
        '
        'ctlMailReceiveServerAddress
        '
        Me.ctlMailReceiveServerAddress.HelpText = "POPサーバのアドレスを設定します。（IPまたはDNS）"
        Me.ctlMailReceiveServerAddress.Location = New System.Drawing.Point(4, 100)
        Me.ctlMailReceiveServerAddress.Name = "ctlMailReceiveServerAddress"
        Me.ctlMailReceiveServerAddress.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlMailReceiveServerAddress.Size = New System.Drawing.Size(240, 100)
        Me.ctlMailReceiveServerAddress.TabIndex = 1
        Me.ctlMailReceiveServerAddress.TitleText = "受信サーバアドレス"
        '
        'ctlMailReceiveEnable
        '
        Me.ctlMailReceiveEnable.HelpText = "POPプロトコルを有効にするか、無効にするかを設定します。"
        Me.ctlMailReceiveEnable.Location = New System.Drawing.Point(4, 16)
        Me.ctlMailReceiveEnable.Name = "ctlMailReceiveEnable"
        Me.ctlMailReceiveEnable.Size = New System.Drawing.Size(240, 80)
        Me.ctlMailReceiveEnable.TabIndex = 0
        Me.ctlMailReceiveEnable.TitleText = "受信"
        '
        'lblDetail
        '
        Me.lblDetail.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblDetail.Location = New System.Drawing.Point(0, 0)
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.Size = New System.Drawing.Size(768, 20)
        Me.lblDetail.TabIndex = 5
        Me.lblDetail.Text = "設定"
        Me.lblDetail.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Splitter1
        '
        Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Splitter1.Location = New System.Drawing.Point(12, 220)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(768, 4)
        Me.Splitter1.TabIndex = 13
        Me.Splitter1.TabStop = False
        '
        'lstSetting
        '
        Me.lstSetting.Dock = System.Windows.Forms.DockStyle.Top
        Me.lstSetting.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstSetting.Location = New System.Drawing.Point(12, 52)
        Me.lstSetting.Name = "lstSetting"
        Me.lstSetting.Size = New System.Drawing.Size(768, 168)
        Me.lstSetting.TabIndex = 12
        Me.lstSetting.UseCompatibleStateImageBehavior = False
        '
        'pnlRight
        '
        Me.pnlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlRight.Location = New System.Drawing.Point(780, 32)
        Me.pnlRight.Name = "pnlRight"
        Me.pnlRight.Size = New System.Drawing.Size(12, 648)
        Me.pnlRight.TabIndex = 10
        '
        'lblTitle_Acs
        '
        Me.lblTitle_Acs.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitle_Acs.Location = New System.Drawing.Point(12, 32)
        Me.lblTitle_Acs.Name = "lblTitle_Acs"
        Me.lblTitle_Acs.Size = New System.Drawing.Size(768, 20)
        Me.lblTitle_Acs.TabIndex = 11
        Me.lblTitle_Acs.Text = "設定リスト"
        Me.lblTitle_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ctlMailReceiveCheckCertificate
        '
        Me.ctlMailReceiveCheckCertificate.HelpText = ""
        Me.ctlMailReceiveCheckCertificate.Location = New System.Drawing.Point(604, 249)
        Me.ctlMailReceiveCheckCertificate.Name = "ctlMailReceiveCheckCertificate"
        Me.ctlMailReceiveCheckCertificate.Size = New System.Drawing.Size(496, 204)
        Me.ctlMailReceiveCheckCertificate.TabIndex = 16
        '
        'MfpEmailPopSetting
        '
        Me.Controls.Add(Me.pnlDetail)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.lstSetting)
        Me.Controls.Add(Me.lblTitle_Acs)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.pnlRight)
        Me.Controls.Add(Me.pnlMode)
        Me.Name = "MfpEmailPopSetting"
        Me.Size = New System.Drawing.Size(792, 680)
        Me.pnlMode.ResumeLayout(False)
        Me.pnlDetail.ResumeLayout(False)
        Me.grpSetting.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
