Namespace GUI.MdiChild.AdminSetting.Network
Partial Class MfpEmailSmtpSetting
    Inherits AbstractMfpView

    'UserControl はコンポーネント一覧をクリーンアップする dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlLeft = New System.Windows.Forms.Panel
        Me.pnlMode = New System.Windows.Forms.Panel
        Me.lblName = New System.Windows.Forms.Label
        Me.pnlDetail = New System.Windows.Forms.Panel
        Me.grpSetting = New System.Windows.Forms.GroupBox
        Me.ctlMailSendUserEncryption = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminStartTLS
        Me.ctlMailSendBinaryDivision = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminBinaryDivision
        Me.ctlMailSendAuthSetting = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminSmtpAuthSetting
        Me.ctlMailSendTimeOut = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
        Me.ctlMailSendFrom = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
        Me.ctlMailSendServerLimit = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckText
        Me.ctlMailSendPortNo = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
        Me.ctlMailSendServerAddress = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
        Me.ctlMailSendTotalCounterNotify = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
        Me.ctlMailSendStatusNotify = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
        Me.ctlMailSendScanSending = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
        Me.ctlMailSendEnable = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
        Me.lblDetail = New System.Windows.Forms.Label
        Me.Splitter1 = New System.Windows.Forms.Splitter
        Me.lstSetting = New System.Windows.Forms.ListView
        Me.pnlRight = New System.Windows.Forms.Panel
        Me.lblTitle_Acs = New System.Windows.Forms.Label
        Me.ctlMailSendCheckCertificate = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckCertificate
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
        Me.pnlLeft.Size = New System.Drawing.Size(12, 752)
        Me.pnlLeft.TabIndex = 9
        '
        'pnlMode
        '
        Me.pnlMode.Controls.Add(Me.lblName)
        Me.pnlMode.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlMode.Location = New System.Drawing.Point(0, 0)
        Me.pnlMode.Name = "pnlMode"
        Me.pnlMode.Size = New System.Drawing.Size(988, 32)
        Me.pnlMode.TabIndex = 8
        '
        'lblName
        '
        Me.lblName.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblName.Location = New System.Drawing.Point(4, 8)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(979, 20)
        Me.lblName.TabIndex = 0
        Me.lblName.Text = "E-Mail(SMTP)設定"
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlDetail
        '
        Me.pnlDetail.Controls.Add(Me.grpSetting)
        Me.pnlDetail.Controls.Add(Me.lblDetail)
        Me.pnlDetail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlDetail.Location = New System.Drawing.Point(12, 224)
        Me.pnlDetail.Name = "pnlDetail"
        Me.pnlDetail.Size = New System.Drawing.Size(964, 560)
        Me.pnlDetail.TabIndex = 14
        '
        'grpSetting
        '
        Me.grpSetting.Controls.Add(Me.ctlMailSendCheckCertificate)
        Me.grpSetting.Controls.Add(Me.ctlMailSendUserEncryption)
        Me.grpSetting.Controls.Add(Me.ctlMailSendBinaryDivision)
        Me.grpSetting.Controls.Add(Me.ctlMailSendAuthSetting)
        Me.grpSetting.Controls.Add(Me.ctlMailSendTimeOut)
        Me.grpSetting.Controls.Add(Me.ctlMailSendFrom)
        Me.grpSetting.Controls.Add(Me.ctlMailSendServerLimit)
        Me.grpSetting.Controls.Add(Me.ctlMailSendPortNo)
        Me.grpSetting.Controls.Add(Me.ctlMailSendServerAddress)
        Me.grpSetting.Controls.Add(Me.ctlMailSendTotalCounterNotify)
        Me.grpSetting.Controls.Add(Me.ctlMailSendStatusNotify)
        Me.grpSetting.Controls.Add(Me.ctlMailSendScanSending)
        Me.grpSetting.Controls.Add(Me.ctlMailSendEnable)
        Me.grpSetting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpSetting.Location = New System.Drawing.Point(0, 20)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(964, 540)
        Me.grpSetting.TabIndex = 6
        Me.grpSetting.TabStop = False
        '
        'ctlMailSendUserEncryption
        '
        Me.ctlMailSendUserEncryption.CheckText = "暗号化設定をする"
        Me.ctlMailSendUserEncryption.HelpText = ""
        Me.ctlMailSendUserEncryption.LabelPortText = "ポート番号(SSL)"
        Me.ctlMailSendUserEncryption.LabelText = "暗号化設定"
        Me.ctlMailSendUserEncryption.Location = New System.Drawing.Point(108, 428)
        Me.ctlMailSendUserEncryption.Name = "ctlMailSendUserEncryption"
        Me.ctlMailSendUserEncryption.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlMailSendUserEncryption.Size = New System.Drawing.Size(388, 84)
        Me.ctlMailSendUserEncryption.TabIndex = 23
        '
        'ctlMailSendBinaryDivision
        '
        Me.ctlMailSendBinaryDivision.CheckText = "バイナリ分割を設定する"
        Me.ctlMailSendBinaryDivision.HelpText = "バイナリ分割の分割サイズを設定します。（単位：kbyte）"
        Me.ctlMailSendBinaryDivision.LabelText = "分割サイズ"
        Me.ctlMailSendBinaryDivision.Location = New System.Drawing.Point(480, 124)
        Me.ctlMailSendBinaryDivision.Name = "ctlMailSendBinaryDivision"
        Me.ctlMailSendBinaryDivision.Size = New System.Drawing.Size(468, 176)
        Me.ctlMailSendBinaryDivision.TabIndex = 22
        '
        'ctlMailSendAuthSetting
        '
        Me.ctlMailSendAuthSetting.HelpText = "SMTP送信時の認証タイプ、ユーザIDなどを設定します。"
        Me.ctlMailSendAuthSetting.Location = New System.Drawing.Point(480, 328)
        Me.ctlMailSendAuthSetting.Name = "ctlMailSendAuthSetting"
        Me.ctlMailSendAuthSetting.Size = New System.Drawing.Size(380, 176)
        Me.ctlMailSendAuthSetting.TabIndex = 20
        Me.ctlMailSendAuthSetting.TitleAuthMode = "認証タイプ"
        Me.ctlMailSendAuthSetting.TitleEnablePassword = "パスワードを設定する"
        Me.ctlMailSendAuthSetting.TitlePassword = "パスワード"
        Me.ctlMailSendAuthSetting.TitleRealm = "Realm"
        Me.ctlMailSendAuthSetting.TitleSmtpTime = "POP Before SMTP時間"
        Me.ctlMailSendAuthSetting.TitleUserName = "ユーザID"
        '
        'ctlMailSendTimeOut
        '
        Me.ctlMailSendTimeOut.HelpText = "接続タイムアウトを入力してください。(単位：秒）"
        Me.ctlMailSendTimeOut.Location = New System.Drawing.Point(240, 228)
        Me.ctlMailSendTimeOut.Name = "ctlMailSendTimeOut"
        Me.ctlMailSendTimeOut.Size = New System.Drawing.Size(236, 100)
        Me.ctlMailSendTimeOut.TabIndex = 17
        Me.ctlMailSendTimeOut.TitleText = "接続タイムアウト"
        '
        'ctlMailSendFrom
        '
        Me.ctlMailSendFrom.HelpText = "装置メールアドレスを入力してください。"
        Me.ctlMailSendFrom.Location = New System.Drawing.Point(240, 324)
        Me.ctlMailSendFrom.Name = "ctlMailSendFrom"
        Me.ctlMailSendFrom.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlMailSendFrom.Size = New System.Drawing.Size(236, 100)
        Me.ctlMailSendFrom.TabIndex = 10
        Me.ctlMailSendFrom.TitleText = "装置メールアドレス"
        '
        'ctlMailSendServerLimit
        '
        Me.ctlMailSendServerLimit.CheckText = "容量制限を制限する"
        Me.ctlMailSendServerLimit.HelpText = "SMTPサーバ容量の最大サイズを設定します。（単位：MB）"
        Me.ctlMailSendServerLimit.LabelText = "容量"
        Me.ctlMailSendServerLimit.Location = New System.Drawing.Point(480, 20)
        Me.ctlMailSendServerLimit.Name = "ctlMailSendServerLimit"
        Me.ctlMailSendServerLimit.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlMailSendServerLimit.Size = New System.Drawing.Size(468, 100)
        Me.ctlMailSendServerLimit.TabIndex = 9
        '
        'ctlMailSendPortNo
        '
        Me.ctlMailSendPortNo.HelpText = "SMTPサーバで使用しているポート番号を設定します。"
        Me.ctlMailSendPortNo.Location = New System.Drawing.Point(240, 124)
        Me.ctlMailSendPortNo.Name = "ctlMailSendPortNo"
        Me.ctlMailSendPortNo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlMailSendPortNo.Size = New System.Drawing.Size(236, 100)
        Me.ctlMailSendPortNo.TabIndex = 5
        Me.ctlMailSendPortNo.TitleText = "ポート番号"
        '
        'ctlMailSendServerAddress
        '
        Me.ctlMailSendServerAddress.HelpText = "SMTPサーバアドレスを入力してください（IPまたはDNS名）。"
        Me.ctlMailSendServerAddress.Location = New System.Drawing.Point(240, 20)
        Me.ctlMailSendServerAddress.Name = "ctlMailSendServerAddress"
        Me.ctlMailSendServerAddress.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlMailSendServerAddress.Size = New System.Drawing.Size(236, 100)
        Me.ctlMailSendServerAddress.TabIndex = 4
        Me.ctlMailSendServerAddress.TitleText = "SMTPサーバアドレス"
        '
        'ctlMailSendTotalCounterNotify
        '
        Me.ctlMailSendTotalCounterNotify.HelpText = "E-Mailを使ってMFPのトータルカウンタ情報を通知する機能を有効にするかどうかを指定します。"
        Me.ctlMailSendTotalCounterNotify.Location = New System.Drawing.Point(4, 296)
        Me.ctlMailSendTotalCounterNotify.Name = "ctlMailSendTotalCounterNotify"
        Me.ctlMailSendTotalCounterNotify.Size = New System.Drawing.Size(232, 88)
        Me.ctlMailSendTotalCounterNotify.TabIndex = 3
        Me.ctlMailSendTotalCounterNotify.TitleText = "トータルカウンタ通知機能"
        '
        'ctlMailSendStatusNotify
        '
        Me.ctlMailSendStatusNotify.HelpText = "E-Mailを使ってMFPのステータス情報を通知する機能を有効にするかどうかを指定します。"
        Me.ctlMailSendStatusNotify.Location = New System.Drawing.Point(4, 204)
        Me.ctlMailSendStatusNotify.Name = "ctlMailSendStatusNotify"
        Me.ctlMailSendStatusNotify.Size = New System.Drawing.Size(232, 88)
        Me.ctlMailSendStatusNotify.TabIndex = 2
        Me.ctlMailSendStatusNotify.TitleText = "状態通知機能"
        '
        'ctlMailSendScanSending
        '
        Me.ctlMailSendScanSending.HelpText = "E-Mailでのスキャン送信の有効・無効を設定します。"
        Me.ctlMailSendScanSending.Location = New System.Drawing.Point(4, 112)
        Me.ctlMailSendScanSending.Name = "ctlMailSendScanSending"
        Me.ctlMailSendScanSending.Size = New System.Drawing.Size(232, 88)
        Me.ctlMailSendScanSending.TabIndex = 1
        Me.ctlMailSendScanSending.TitleText = "スキャン送信"
        '
        'ctlMailSendEnable
        '
        Me.ctlMailSendEnable.HelpText = "E-Mail送信設定の有効・無効を設定します。"
        Me.ctlMailSendEnable.Location = New System.Drawing.Point(4, 20)
        Me.ctlMailSendEnable.Name = "ctlMailSendEnable"
        Me.ctlMailSendEnable.Size = New System.Drawing.Size(232, 88)
        Me.ctlMailSendEnable.TabIndex = 0
        Me.ctlMailSendEnable.TitleText = "E-Mail送信設定"
        '
        'lblDetail
        '
        Me.lblDetail.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblDetail.Location = New System.Drawing.Point(0, 0)
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.Size = New System.Drawing.Size(964, 20)
        Me.lblDetail.TabIndex = 5
        Me.lblDetail.Text = "設定"
        Me.lblDetail.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Splitter1
        '
        Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Splitter1.Location = New System.Drawing.Point(12, 220)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(964, 4)
        Me.Splitter1.TabIndex = 13
        Me.Splitter1.TabStop = False
        '
        'lstSetting
        '
        Me.lstSetting.Dock = System.Windows.Forms.DockStyle.Top
        Me.lstSetting.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstSetting.Location = New System.Drawing.Point(12, 52)
        Me.lstSetting.Name = "lstSetting"
        Me.lstSetting.Size = New System.Drawing.Size(964, 168)
        Me.lstSetting.TabIndex = 12
        Me.lstSetting.UseCompatibleStateImageBehavior = False
        '
        'pnlRight
        '
        Me.pnlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlRight.Location = New System.Drawing.Point(976, 32)
        Me.pnlRight.Name = "pnlRight"
        Me.pnlRight.Size = New System.Drawing.Size(12, 752)
        Me.pnlRight.TabIndex = 10
        '
        'lblTitle_Acs
        '
        Me.lblTitle_Acs.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitle_Acs.Location = New System.Drawing.Point(12, 32)
        Me.lblTitle_Acs.Name = "lblTitle_Acs"
        Me.lblTitle_Acs.Size = New System.Drawing.Size(964, 20)
        Me.lblTitle_Acs.TabIndex = 11
        Me.lblTitle_Acs.Text = "設定リスト"
        Me.lblTitle_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ctlMailSendCheckCertificate
        '
        Me.ctlMailSendCheckCertificate.HelpText = ""
        Me.ctlMailSendCheckCertificate.Location = New System.Drawing.Point(20, 381)
        Me.ctlMailSendCheckCertificate.Name = "ctlMailSendCheckCertificate"
        Me.ctlMailSendCheckCertificate.Size = New System.Drawing.Size(82, 204)
        Me.ctlMailSendCheckCertificate.TabIndex = 24
        '
        'MfpEmailSmtpSetting
        '
        Me.Controls.Add(Me.pnlDetail)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.lstSetting)
        Me.Controls.Add(Me.lblTitle_Acs)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.pnlRight)
        Me.Controls.Add(Me.pnlMode)
        Me.Name = "MfpEmailSmtpSetting"
        Me.Size = New System.Drawing.Size(988, 784)
        Me.pnlMode.ResumeLayout(False)
        Me.pnlDetail.ResumeLayout(False)
        Me.grpSetting.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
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
    Friend WithEvents ctlMailSendScanSending As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend WithEvents ctlMailSendStatusNotify As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend WithEvents ctlMailSendTotalCounterNotify As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend WithEvents ctlMailSendServerAddress As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlMailSendPortNo As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlMailSendEnable As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend WithEvents ctlMailSendServerLimit As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckText
    Friend WithEvents ctlMailSendFrom As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlMailSendTimeOut As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
    Friend WithEvents ctlMailSendAuthSetting As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminSmtpAuthSetting
    Friend WithEvents ctlMailSendBinaryDivision As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminBinaryDivision
    Friend WithEvents ctlMailSendCheckCertificate As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckCertificate
    Friend WithEvents ctlMailSendUserEncryption As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminStartTLS
End Class
End Namespace
