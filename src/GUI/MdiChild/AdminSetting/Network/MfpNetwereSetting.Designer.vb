Namespace GUI.MdiChild.AdminSetting.Network
Partial Class MfpNetwereSetting
    Inherits AbstractMfpView

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'コンポーネント デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャはコンポーネント デザイナで必要です。
    'コンポーネント デザイナを使用して変更してください。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlLeft = New System.Windows.Forms.Panel
        Me.pnlMode = New System.Windows.Forms.Panel
        Me.lblName = New System.Windows.Forms.Label
        Me.pnlDetail = New System.Windows.Forms.Panel
        Me.grpSetting = New System.Windows.Forms.GroupBox
        Me.ctlIPXSettingEnable = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
        Me.ctlNetworkSettingFrameType = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
        Me.ctlUserAuthenticationSetting = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
        Me.ctlNetWarePrintMode = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
        Me.ctlPServerServerName = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
        Me.ctlPServerPassword = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
        Me.ctlPServerQueueScanRate = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
        Me.ctlPServerMode = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
        Me.ctlPServerFileServer = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
        Me.ctlPServerNdsContext = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
        Me.ctlPServerNdsTree = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
        Me.ctlNPrinterPrinterName = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
        Me.ctlNPrinterPrinterNo = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
        Me.lblDetail = New System.Windows.Forms.Label
        Me.Splitter1 = New System.Windows.Forms.Splitter
        Me.lstSetting = New System.Windows.Forms.ListView
        Me.pnlRight = New System.Windows.Forms.Panel
        Me.lblTitle_Acs = New System.Windows.Forms.Label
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
        Me.pnlLeft.Size = New System.Drawing.Size(12, 736)
        Me.pnlLeft.TabIndex = 1
        '
        'pnlMode
        '
        Me.pnlMode.Controls.Add(Me.lblName)
        Me.pnlMode.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlMode.Location = New System.Drawing.Point(0, 0)
        Me.pnlMode.Name = "pnlMode"
        Me.pnlMode.Size = New System.Drawing.Size(1024, 32)
        Me.pnlMode.TabIndex = 0
        '
        'lblName
        '
        Me.lblName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblName.Location = New System.Drawing.Point(4, 8)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(1015, 20)
        Me.lblName.TabIndex = 0
        Me.lblName.Text = "NetWare設定"
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlDetail
        '
        Me.pnlDetail.Controls.Add(Me.grpSetting)
        Me.pnlDetail.Controls.Add(Me.lblDetail)
        Me.pnlDetail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlDetail.Location = New System.Drawing.Point(12, 224)
        Me.pnlDetail.Name = "pnlDetail"
        Me.pnlDetail.Size = New System.Drawing.Size(1000, 544)
        Me.pnlDetail.TabIndex = 14
        '
        'grpSetting
        '
        Me.grpSetting.Controls.Add(Me.ctlIPXSettingEnable)
        Me.grpSetting.Controls.Add(Me.ctlNetworkSettingFrameType)
        Me.grpSetting.Controls.Add(Me.ctlUserAuthenticationSetting)
        Me.grpSetting.Controls.Add(Me.ctlNetWarePrintMode)
        Me.grpSetting.Controls.Add(Me.ctlPServerServerName)
        Me.grpSetting.Controls.Add(Me.ctlPServerPassword)
        Me.grpSetting.Controls.Add(Me.ctlPServerQueueScanRate)
        Me.grpSetting.Controls.Add(Me.ctlPServerMode)
        Me.grpSetting.Controls.Add(Me.ctlPServerFileServer)
        Me.grpSetting.Controls.Add(Me.ctlPServerNdsContext)
        Me.grpSetting.Controls.Add(Me.ctlPServerNdsTree)
        Me.grpSetting.Controls.Add(Me.ctlNPrinterPrinterName)
        Me.grpSetting.Controls.Add(Me.ctlNPrinterPrinterNo)
        Me.grpSetting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpSetting.Location = New System.Drawing.Point(0, 20)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(1000, 524)
        Me.grpSetting.TabIndex = 1
        Me.grpSetting.TabStop = False
        '
        'ctlIPXSettingEnable
        '
        Me.ctlIPXSettingEnable.HelpText = ""
        Me.ctlIPXSettingEnable.Location = New System.Drawing.Point(8, 16)
        Me.ctlIPXSettingEnable.Name = "ctlIPXSettingEnable"
        Me.ctlIPXSettingEnable.Size = New System.Drawing.Size(496, 204)
        Me.ctlIPXSettingEnable.TabIndex = 1
        Me.ctlIPXSettingEnable.TitleText = "IPXを使用する"
        '
        'ctlNetworkSettingFrameType
        '
        Me.ctlNetworkSettingFrameType.HelpText = ""
        Me.ctlNetworkSettingFrameType.Location = New System.Drawing.Point(8, 16)
        Me.ctlNetworkSettingFrameType.Name = "ctlNetworkSettingFrameType"
        Me.ctlNetworkSettingFrameType.Size = New System.Drawing.Size(496, 204)
        Me.ctlNetworkSettingFrameType.TabIndex = 2
        Me.ctlNetworkSettingFrameType.TitleText = "フレームタイプ"
        '
        'ctlUserAuthenticationSetting
        '
        Me.ctlUserAuthenticationSetting.HelpText = ""
        Me.ctlUserAuthenticationSetting.Location = New System.Drawing.Point(8, 16)
        Me.ctlUserAuthenticationSetting.Name = "ctlUserAuthenticationSetting"
        Me.ctlUserAuthenticationSetting.Size = New System.Drawing.Size(496, 204)
        Me.ctlUserAuthenticationSetting.TabIndex = 3
        Me.ctlUserAuthenticationSetting.TitleText = "ユーザ認証を使用する"
        '
        'ctlNetWarePrintMode
        '
        Me.ctlNetWarePrintMode.HelpText = ""
        Me.ctlNetWarePrintMode.Location = New System.Drawing.Point(8, 16)
        Me.ctlNetWarePrintMode.Name = "ctlNetWarePrintMode"
        Me.ctlNetWarePrintMode.Size = New System.Drawing.Size(496, 204)
        Me.ctlNetWarePrintMode.TabIndex = 4
        Me.ctlNetWarePrintMode.TitleText = "印刷モード"
        '
        'ctlPServerServerName
        '
        Me.ctlPServerServerName.HelpText = ""
        Me.ctlPServerServerName.Location = New System.Drawing.Point(8, 16)
        Me.ctlPServerServerName.Name = "ctlPServerServerName"
        Me.ctlPServerServerName.Size = New System.Drawing.Size(496, 204)
        Me.ctlPServerServerName.TabIndex = 5
        Me.ctlPServerServerName.TitleText = "プリントサーバ名"
        '
        'ctlPServerPassword
        '
        Me.ctlPServerPassword.HelpText = ""
        Me.ctlPServerPassword.Location = New System.Drawing.Point(8, 16)
        Me.ctlPServerPassword.Name = "ctlPServerPassword"
        Me.ctlPServerPassword.Size = New System.Drawing.Size(496, 204)
        Me.ctlPServerPassword.TabIndex = 6
        Me.ctlPServerPassword.TitleText = "プリントサーバパスワード"
        '
        'ctlPServerQueueScanRate
        '
        Me.ctlPServerQueueScanRate.HelpText = ""
        Me.ctlPServerQueueScanRate.Location = New System.Drawing.Point(8, 16)
        Me.ctlPServerQueueScanRate.Name = "ctlPServerQueueScanRate"
        Me.ctlPServerQueueScanRate.Size = New System.Drawing.Size(496, 204)
        Me.ctlPServerQueueScanRate.TabIndex = 7
        Me.ctlPServerQueueScanRate.TitleText = "キュースキャンレート"
        '
        'ctlPServerMode
        '
        Me.ctlPServerMode.HelpText = ""
        Me.ctlPServerMode.Location = New System.Drawing.Point(8, 16)
        Me.ctlPServerMode.Name = "ctlPServerMode"
        Me.ctlPServerMode.Size = New System.Drawing.Size(496, 204)
        Me.ctlPServerMode.TabIndex = 8
        Me.ctlPServerMode.TitleText = "プリントサーバモード"
        '
        'ctlPServerFileServer
        '
        Me.ctlPServerFileServer.HelpText = ""
        Me.ctlPServerFileServer.Location = New System.Drawing.Point(8, 16)
        Me.ctlPServerFileServer.Name = "ctlPServerFileServer"
        Me.ctlPServerFileServer.Size = New System.Drawing.Size(496, 204)
        Me.ctlPServerFileServer.TabIndex = 9
        Me.ctlPServerFileServer.TitleText = "ファイルサーバ名"
        '
        'ctlPServerNdsContext
        '
        Me.ctlPServerNdsContext.HelpText = ""
        Me.ctlPServerNdsContext.Location = New System.Drawing.Point(8, 16)
        Me.ctlPServerNdsContext.Name = "ctlPServerNdsContext"
        Me.ctlPServerNdsContext.Size = New System.Drawing.Size(496, 204)
        Me.ctlPServerNdsContext.TabIndex = 10
        Me.ctlPServerNdsContext.TitleText = "NDSコンテキスト名"
        '
        'ctlPServerNdsTree
        '
        Me.ctlPServerNdsTree.HelpText = ""
        Me.ctlPServerNdsTree.Location = New System.Drawing.Point(8, 16)
        Me.ctlPServerNdsTree.Name = "ctlPServerNdsTree"
        Me.ctlPServerNdsTree.Size = New System.Drawing.Size(496, 204)
        Me.ctlPServerNdsTree.TabIndex = 11
        Me.ctlPServerNdsTree.TitleText = "NDSツリー名"
        '
        'ctlNPrinterPrinterName
        '
        Me.ctlNPrinterPrinterName.HelpText = ""
        Me.ctlNPrinterPrinterName.Location = New System.Drawing.Point(8, 16)
        Me.ctlNPrinterPrinterName.Name = "ctlNPrinterPrinterName"
        Me.ctlNPrinterPrinterName.Size = New System.Drawing.Size(496, 204)
        Me.ctlNPrinterPrinterName.TabIndex = 12
        Me.ctlNPrinterPrinterName.TitleText = "プリンタ名"
        '
        'ctlNPrinterPrinterNo
        '
        Me.ctlNPrinterPrinterNo.HelpText = ""
        Me.ctlNPrinterPrinterNo.Location = New System.Drawing.Point(8, 16)
        Me.ctlNPrinterPrinterNo.Name = "ctlNPrinterPrinterNo"
        Me.ctlNPrinterPrinterNo.Size = New System.Drawing.Size(496, 204)
        Me.ctlNPrinterPrinterNo.TabIndex = 13
        Me.ctlNPrinterPrinterNo.TitleText = "プリンタ番号"
        '
        'lblDetail
        '
        Me.lblDetail.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblDetail.Location = New System.Drawing.Point(0, 0)
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.Size = New System.Drawing.Size(1000, 20)
        Me.lblDetail.TabIndex = 0
        Me.lblDetail.Text = "設定"
        Me.lblDetail.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Splitter1
        '
        Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Splitter1.Location = New System.Drawing.Point(12, 220)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(1000, 4)
        Me.Splitter1.TabIndex = 5
        Me.Splitter1.TabStop = False
        '
        'lstSetting
        '
        Me.lstSetting.Dock = System.Windows.Forms.DockStyle.Top
        Me.lstSetting.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstSetting.Location = New System.Drawing.Point(12, 52)
        Me.lstSetting.Name = "lstSetting"
        Me.lstSetting.Size = New System.Drawing.Size(1000, 168)
        Me.lstSetting.TabIndex = 4
        Me.lstSetting.UseCompatibleStateImageBehavior = False
        '
        'pnlRight
        '
        Me.pnlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlRight.Location = New System.Drawing.Point(1012, 32)
        Me.pnlRight.Name = "pnlRight"
        Me.pnlRight.Size = New System.Drawing.Size(12, 736)
        Me.pnlRight.TabIndex = 3
        '
        'lblTitle_Acs
        '
        Me.lblTitle_Acs.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitle_Acs.Location = New System.Drawing.Point(12, 32)
        Me.lblTitle_Acs.Name = "lblTitle_Acs"
        Me.lblTitle_Acs.Size = New System.Drawing.Size(1000, 20)
        Me.lblTitle_Acs.TabIndex = 2
        Me.lblTitle_Acs.Text = "設定リスト"
        Me.lblTitle_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MfpNetwereSetting
        '
        Me.Controls.Add(Me.pnlDetail)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.lstSetting)
        Me.Controls.Add(Me.lblTitle_Acs)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.pnlRight)
        Me.Controls.Add(Me.pnlMode)
        Me.Name = "MfpNetwereSetting"
        Me.Size = New System.Drawing.Size(1024, 768)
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
    Friend WithEvents ctlIPXSettingEnable As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend WithEvents ctlNetworkSettingFrameType As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
    Friend WithEvents ctlUserAuthenticationSetting As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend WithEvents ctlNetWarePrintMode As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
    Friend WithEvents ctlPServerServerName As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlPServerPassword As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlPServerQueueScanRate As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlPServerMode As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
    Friend WithEvents ctlPServerFileServer As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlPServerNdsContext As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlPServerNdsTree As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlNPrinterPrinterName As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlNPrinterPrinterNo As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
End Class
End Namespace
