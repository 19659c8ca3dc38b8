Namespace GUI.MdiChild.AdminSetting.Network
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MfpWebDavSetting
    Inherits AbstractMfpView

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
    Friend WithEvents txtTitle As System.Windows.Forms.TextBox
    Friend WithEvents ctlWebDavEnable As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend WithEvents ctlWebDavTimeout As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlWebDavHost As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlWebDavPort As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlWebDavUser As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminNamePassword
    Friend WithEvents ctlWebDavCheckCertificate As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckCertificate
    Friend WithEvents ctlWebDavChunkSend As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend WithEvents ctlWebDavCharSet As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlLeft = New System.Windows.Forms.Panel()
        Me.pnlMode = New System.Windows.Forms.Panel()
        Me.txtTitle = New System.Windows.Forms.TextBox()
        Me.lblName = New System.Windows.Forms.Label()
        Me.pnlDetail = New System.Windows.Forms.Panel()
        Me.grpSetting = New System.Windows.Forms.GroupBox()
        Me.ctlWebDavChunkSend = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck()
        Me.ctlWebDavCheckCertificate = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckCertificate()
        Me.ctlWebDavCharSet = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo()
        Me.ctlWebDavUser = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminNamePassword()
        Me.ctlWebDavPort = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText()
        Me.ctlWebDavHost = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText()
        Me.ctlWebDavTimeout = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText()
        Me.ctlWebDavEnable = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck()
        Me.lblDetail = New System.Windows.Forms.Label()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.lstSetting = New System.Windows.Forms.ListView()
        Me.pnlRight = New System.Windows.Forms.Panel()
        Me.lblTitle_Acs = New System.Windows.Forms.Label()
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
        Me.pnlLeft.Size = New System.Drawing.Size(12, 440)
        Me.pnlLeft.TabIndex = 9
        '
        'pnlMode
        '
        Me.pnlMode.Controls.Add(Me.txtTitle)
        Me.pnlMode.Controls.Add(Me.lblName)
        Me.pnlMode.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlMode.Location = New System.Drawing.Point(0, 0)
        Me.pnlMode.Name = "pnlMode"
        Me.pnlMode.Size = New System.Drawing.Size(529, 32)
        Me.pnlMode.TabIndex = 8
        '
        'txtTitle
        '
        Me.txtTitle.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTitle.BackColor = System.Drawing.SystemColors.Control
        Me.txtTitle.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTitle.Location = New System.Drawing.Point(4, 8)
        Me.txtTitle.Multiline = True
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.ReadOnly = True
        Me.txtTitle.Size = New System.Drawing.Size(512, 20)
        Me.txtTitle.TabIndex = 1
        Me.txtTitle.TabStop = False
        Me.txtTitle.Text = "WebDav設定:"
        '
        'lblName
        '
        Me.lblName.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblName.Location = New System.Drawing.Point(520, 8)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(4, 20)
        Me.lblName.TabIndex = 0
        Me.lblName.Text = "AppleTalk設定"
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblName.Visible = False
        '
        'pnlDetail
        '
        Me.pnlDetail.Controls.Add(Me.grpSetting)
        Me.pnlDetail.Controls.Add(Me.lblDetail)
        Me.pnlDetail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlDetail.Location = New System.Drawing.Point(12, 224)
        Me.pnlDetail.Name = "pnlDetail"
        Me.pnlDetail.Size = New System.Drawing.Size(505, 248)
        Me.pnlDetail.TabIndex = 14
        '
        'grpSetting
        '
        Me.grpSetting.Controls.Add(Me.ctlWebDavChunkSend)
        Me.grpSetting.Controls.Add(Me.ctlWebDavCheckCertificate)
        Me.grpSetting.Controls.Add(Me.ctlWebDavCharSet)
        Me.grpSetting.Controls.Add(Me.ctlWebDavUser)
        Me.grpSetting.Controls.Add(Me.ctlWebDavPort)
        Me.grpSetting.Controls.Add(Me.ctlWebDavHost)
        Me.grpSetting.Controls.Add(Me.ctlWebDavTimeout)
        Me.grpSetting.Controls.Add(Me.ctlWebDavEnable)
        Me.grpSetting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpSetting.Location = New System.Drawing.Point(0, 20)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(505, 228)
        Me.grpSetting.TabIndex = 6
        Me.grpSetting.TabStop = False
        '
        'ctlWebDavChunkSend
        '
        Me.ctlWebDavChunkSend.HelpText = ""
        Me.ctlWebDavChunkSend.Location = New System.Drawing.Point(8, 180)
        Me.ctlWebDavChunkSend.Name = "ctlWebDavChunkSend"
        Me.ctlWebDavChunkSend.Size = New System.Drawing.Size(123, 42)
        Me.ctlWebDavChunkSend.TabIndex = 9
        Me.ctlWebDavChunkSend.TitleText = "チャンク送信設定有効"
        '
        'ctlWebDavCheckCertificate
        '
        Me.ctlWebDavCheckCertificate.HelpText = ""
        Me.ctlWebDavCheckCertificate.Location = New System.Drawing.Point(279, 20)
        Me.ctlWebDavCheckCertificate.Name = "ctlWebDavCheckCertificate"
        Me.ctlWebDavCheckCertificate.Size = New System.Drawing.Size(220, 204)
        Me.ctlWebDavCheckCertificate.TabIndex = 8
        '
        'ctlWebDavCharSet
        '
        Me.ctlWebDavCharSet.HelpText = "認証情報文字コードを設定します。"
        Me.ctlWebDavCharSet.Location = New System.Drawing.Point(184, 156)
        Me.ctlWebDavCharSet.Name = "ctlWebDavCharSet"
        Me.ctlWebDavCharSet.Size = New System.Drawing.Size(168, 52)
        Me.ctlWebDavCharSet.TabIndex = 7
        Me.ctlWebDavCharSet.TitleText = "認証情報文字コード設定"
        '
        'ctlWebDavUser
        '
        Me.ctlWebDavUser.HelpText = "ユーザー名、パスワードを入力します。"
        Me.ctlWebDavUser.Location = New System.Drawing.Point(184, 84)
        Me.ctlWebDavUser.Name = "ctlWebDavUser"
        Me.ctlWebDavUser.Size = New System.Drawing.Size(140, 68)
        Me.ctlWebDavUser.TabIndex = 6
        Me.ctlWebDavUser.TitleEnablePassword = "パスワード"
        Me.ctlWebDavUser.TitleTextPassword = "WWWWWWWWWWWWWWWWWWWWWWWWWWWW"
        Me.ctlWebDavUser.TitleTextUserName = "ユーザー名"
        '
        'ctlWebDavPort
        '
        Me.ctlWebDavPort.HelpText = "Proxyサーバーのポート番号を設定します。"
        Me.ctlWebDavPort.Location = New System.Drawing.Point(184, 20)
        Me.ctlWebDavPort.Name = "ctlWebDavPort"
        Me.ctlWebDavPort.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlWebDavPort.Size = New System.Drawing.Size(176, 60)
        Me.ctlWebDavPort.TabIndex = 5
        Me.ctlWebDavPort.TitleText = "ポート番号"
        '
        'ctlWebDavHost
        '
        Me.ctlWebDavHost.HelpText = "Proxyサーバのアドレスを設定します。"
        Me.ctlWebDavHost.Location = New System.Drawing.Point(4, 148)
        Me.ctlWebDavHost.Name = "ctlWebDavHost"
        Me.ctlWebDavHost.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlWebDavHost.Size = New System.Drawing.Size(189, 30)
        Me.ctlWebDavHost.TabIndex = 4
        Me.ctlWebDavHost.TitleText = "Proxyサーバアドレス"
        '
        'ctlWebDavTimeout
        '
        Me.ctlWebDavTimeout.HelpText = "タイムアウト(サーバー側)値を設定します。"
        Me.ctlWebDavTimeout.Location = New System.Drawing.Point(4, 80)
        Me.ctlWebDavTimeout.Name = "ctlWebDavTimeout"
        Me.ctlWebDavTimeout.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlWebDavTimeout.Size = New System.Drawing.Size(172, 64)
        Me.ctlWebDavTimeout.TabIndex = 3
        Me.ctlWebDavTimeout.TitleText = "タイムアウト"
        '
        'ctlWebDavEnable
        '
        Me.ctlWebDavEnable.HelpText = "WebDavの有効・無効を設定します。"
        Me.ctlWebDavEnable.Location = New System.Drawing.Point(8, 16)
        Me.ctlWebDavEnable.Name = "ctlWebDavEnable"
        Me.ctlWebDavEnable.Size = New System.Drawing.Size(172, 64)
        Me.ctlWebDavEnable.TabIndex = 2
        Me.ctlWebDavEnable.TitleText = "WebDav"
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
        Me.pnlRight.Size = New System.Drawing.Size(12, 440)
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
        'MfpWebDavSetting
        '
        Me.Controls.Add(Me.pnlDetail)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.lstSetting)
        Me.Controls.Add(Me.lblTitle_Acs)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.pnlRight)
        Me.Controls.Add(Me.pnlMode)
        Me.Name = "MfpWebDavSetting"
        Me.Size = New System.Drawing.Size(529, 472)
        Me.pnlMode.ResumeLayout(False)
        Me.pnlMode.PerformLayout()
        Me.pnlDetail.ResumeLayout(False)
        Me.grpSetting.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
