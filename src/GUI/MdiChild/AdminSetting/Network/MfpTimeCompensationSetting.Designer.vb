Namespace GUI.MdiChild.AdminSetting.Network
Partial Class MfpTimeCompensationSetting
    Inherits AbstractMfpView

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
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
    Friend WithEvents ctlNtpEnable As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend WithEvents ctlNtpServerAddress As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlNtpIpv6ServerAddressAutoObtain As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend WithEvents ctlNtpPortNo As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlNtpAutoTimeSetting As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckText

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlLeft = New System.Windows.Forms.Panel()
        Me.pnlMode = New System.Windows.Forms.Panel()
        Me.lblName = New System.Windows.Forms.Label()
        Me.pnlDetail = New System.Windows.Forms.Panel()
        Me.grpSetting = New System.Windows.Forms.GroupBox()
        Me.ctlNtpIpv6ServerAddressAutoObtain = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck()
        Me.ctlNtpPortNo = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText()
        Me.ctlNtpServerAddress = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText()
        Me.ctlNtpEnable = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck()
        Me.lblDetail = New System.Windows.Forms.Label()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.lstSetting = New System.Windows.Forms.ListView()
        Me.pnlRight = New System.Windows.Forms.Panel()
        Me.lblTitle_Acs = New System.Windows.Forms.Label()
        Me.ctlNtpEnable = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck()
        Me.ctlNtpServerAddress = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText()
        Me.ctlNtpPortNo = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText()
        Me.ctlNtpAutoTimeSetting = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckText()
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
        Me.pnlLeft.Size = New System.Drawing.Size(12, 444)
        Me.pnlLeft.TabIndex = 9
        '
        'pnlMode
        '
        Me.pnlMode.Controls.Add(Me.lblName)
        Me.pnlMode.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlMode.Location = New System.Drawing.Point(0, 0)
        Me.pnlMode.Name = "pnlMode"
        Me.pnlMode.Size = New System.Drawing.Size(529, 32)
        Me.pnlMode.TabIndex = 8
        '
        'lblName
        '
        Me.lblName.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblName.Location = New System.Drawing.Point(4, 8)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(520, 20)
        Me.lblName.TabIndex = 0
        Me.lblName.Text = "時刻補正設定"
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlDetail
        '
        Me.pnlDetail.Controls.Add(Me.grpSetting)
        Me.pnlDetail.Controls.Add(Me.lblDetail)
        Me.pnlDetail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlDetail.Location = New System.Drawing.Point(12, 224)
        Me.pnlDetail.Name = "pnlDetail"
        Me.pnlDetail.Size = New System.Drawing.Size(505, 252)
        Me.pnlDetail.TabIndex = 14
        '
        'grpSetting
        '
        Me.grpSetting.Controls.Add(Me.ctlNtpIpv6ServerAddressAutoObtain)
        Me.grpSetting.Controls.Add(Me.ctlNtpAutoTimeSetting)
        Me.grpSetting.Controls.Add(Me.ctlNtpPortNo)
        Me.grpSetting.Controls.Add(Me.ctlNtpServerAddress)
        Me.grpSetting.Controls.Add(Me.ctlNtpEnable)
        Me.grpSetting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpSetting.Location = New System.Drawing.Point(0, 20)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(505, 232)
        Me.grpSetting.TabIndex = 6
        Me.grpSetting.TabStop = False
        '
        'ctlNtpIpv6ServerAddressAutoObtain
        '
        Me.ctlNtpIpv6ServerAddressAutoObtain.HelpText = ""
        Me.ctlNtpIpv6ServerAddressAutoObtain.Location = New System.Drawing.Point(2, 109)
        Me.ctlNtpIpv6ServerAddressAutoObtain.Name = "ctlNtpIpv6ServerAddressAutoObtain"
        Me.ctlNtpIpv6ServerAddressAutoObtain.Size = New System.Drawing.Size(496, 204)
        Me.ctlNtpIpv6ServerAddressAutoObtain.TabIndex = 3
        Me.ctlNtpIpv6ServerAddressAutoObtain.TitleText = "IPv6自動取得する(&B)"
        '
        'ctlNtpPortNo
        '
        Me.ctlNtpPortNo.HelpText = "ポート番号を入力してください。(1-65535)"
        Me.ctlNtpPortNo.Location = New System.Drawing.Point(224, 124)
        Me.ctlNtpPortNo.Name = "ctlNtpPortNo"
        Me.ctlNtpPortNo.PasswordChar = ChrW(0)
        Me.ctlNtpPortNo.Size = New System.Drawing.Size(268, 100)
        Me.ctlNtpPortNo.TabIndex = 2
        Me.ctlNtpPortNo.TitleText = "ポート番号"
        '
        'ctlNtpServerAddress
        '
        Me.ctlNtpServerAddress.HelpText = "サーバーアドレスを入力してください。"
        Me.ctlNtpServerAddress.Location = New System.Drawing.Point(224, 20)
        Me.ctlNtpServerAddress.Name = "ctlNtpServerAddress"
        Me.ctlNtpServerAddress.PasswordChar = ChrW(0)
        Me.ctlNtpServerAddress.Size = New System.Drawing.Size(268, 97)
        Me.ctlNtpServerAddress.TabIndex = 1
        Me.ctlNtpServerAddress.TitleText = "サーバーアドレス"
        '
        'ctlNtpEnable
        '
        Me.ctlNtpEnable.HelpText = "NTPの有効・無効を設定します。"
        Me.ctlNtpEnable.Location = New System.Drawing.Point(8, 20)
        Me.ctlNtpEnable.Name = "ctlNtpEnable"
        Me.ctlNtpEnable.Size = New System.Drawing.Size(212, 100)
        Me.ctlNtpEnable.TabIndex = 0
        Me.ctlNtpEnable.TitleText = "NTP"
        '
        'lblDetail
        '
        Me.lblDetail.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblDetail.Location = New System.Drawing.Point(0, 0)
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.Size = New System.Drawing.Size(505, 20)
        Me.lblDetail.TabIndex = 5
        Me.lblDetail.Text = "設定"
        Me.lblDetail.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Splitter1
        '
        Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Splitter1.Location = New System.Drawing.Point(12, 220)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(505, 4)
        Me.Splitter1.TabIndex = 13
        Me.Splitter1.TabStop = False
        '
        'lstSetting
        '
        Me.lstSetting.Dock = System.Windows.Forms.DockStyle.Top
        Me.lstSetting.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstSetting.Location = New System.Drawing.Point(12, 52)
        Me.lstSetting.Name = "lstSetting"
        Me.lstSetting.Size = New System.Drawing.Size(505, 168)
        Me.lstSetting.TabIndex = 12
        Me.lstSetting.UseCompatibleStateImageBehavior = False
        '
        'pnlRight
        '
        Me.pnlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlRight.Location = New System.Drawing.Point(517, 32)
        Me.pnlRight.Name = "pnlRight"
        Me.pnlRight.Size = New System.Drawing.Size(12, 444)
        Me.pnlRight.TabIndex = 10
        '
        'lblTitle_Acs
        '
        Me.lblTitle_Acs.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitle_Acs.Location = New System.Drawing.Point(12, 32)
        Me.lblTitle_Acs.Name = "lblTitle_Acs"
        Me.lblTitle_Acs.Size = New System.Drawing.Size(505, 20)
        Me.lblTitle_Acs.TabIndex = 11
        Me.lblTitle_Acs.Text = "設定リスト"
        Me.lblTitle_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ctlNtpEnable
        '
        Me.ctlNtpEnable.HelpText = "NTPの有効・無効を設定します。"
        Me.ctlNtpEnable.Location = New System.Drawing.Point(8, 20)
        Me.ctlNtpEnable.Name = "ctlNtpEnable"
        Me.ctlNtpEnable.Size = New System.Drawing.Size(212, 100)
        Me.ctlNtpEnable.TabIndex = 0
        Me.ctlNtpEnable.TitleText = "NTP"
        '
        'ctlNtpServerAddress
        '
        Me.ctlNtpServerAddress.HelpText = "サーバーアドレスを入力してください。"
        Me.ctlNtpServerAddress.Location = New System.Drawing.Point(224, 20)
        Me.ctlNtpServerAddress.Name = "ctlNtpServerAddress"
        Me.ctlNtpServerAddress.PasswordChar = ChrW(0)
        Me.ctlNtpServerAddress.Size = New System.Drawing.Size(268, 97)
        Me.ctlNtpServerAddress.TabIndex = 1
        Me.ctlNtpServerAddress.TitleText = "サーバーアドレス"
        '
        'ctlNtpPortNo
        '
        Me.ctlNtpPortNo.HelpText = "ポート番号を入力してください。(1-65535)"
        Me.ctlNtpPortNo.Location = New System.Drawing.Point(224, 124)
        Me.ctlNtpPortNo.Name = "ctlNtpPortNo"
        Me.ctlNtpPortNo.PasswordChar = ChrW(0)
        Me.ctlNtpPortNo.Size = New System.Drawing.Size(268, 100)
        Me.ctlNtpPortNo.TabIndex = 2
        Me.ctlNtpPortNo.TitleText = "ポート番号"
        '
        'ctlNtpAutoTimeSetting
        '
        Me.ctlNtpAutoTimeSetting.CheckText = "時刻自動設定する"
        Me.ctlNtpAutoTimeSetting.HelpText = ""
        Me.ctlNtpAutoTimeSetting.LabelText = "時刻取得間隔"
        Me.ctlNtpAutoTimeSetting.Location = New System.Drawing.Point(8, 124)
        Me.ctlNtpAutoTimeSetting.Name = "ctlNtpAutoTimeSetting"
        Me.ctlNtpAutoTimeSetting.PasswordChar = ChrW(0)
        Me.ctlNtpAutoTimeSetting.Size = New System.Drawing.Size(210, 100)
        Me.ctlNtpAutoTimeSetting.TabIndex = 3
        '
        'MfpTimeCompensationSetting
        '
        Me.Controls.Add(Me.pnlDetail)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.lstSetting)
        Me.Controls.Add(Me.lblTitle_Acs)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.pnlRight)
        Me.Controls.Add(Me.pnlMode)
        Me.Name = "MfpTimeCompensationSetting"
        Me.Size = New System.Drawing.Size(529, 476)
        Me.pnlMode.ResumeLayout(False)
        Me.pnlDetail.ResumeLayout(False)
        Me.grpSetting.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
