Namespace GUI.MdiChild.AdminSetting.Network
Partial Class MfpSmbSetting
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
        Me.ctlPrintFunctionEnable = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
        Me.ctlNetBiosName = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
        Me.ctlPrintServiceName = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
        Me.ctlWorkGroup = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
        Me.ctlWinsEnable = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
        Me.ctlWinsAutoObtainSetting = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
        Me.ctlPrimaryWinsServerIpAddress = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
        Me.ctlSecondaryWinsServerIpAddress = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
        Me.ctlSmbSendingEnable = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
        Me.ctlNtlmUserAuth = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
        Me.ctlNtlmSetting = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
        Me.ctlDfsSetting = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
        Me.ctlDirectHosting = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
        Me.ctlWinsNodeTypeSetting = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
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
        Me.lblName.Text = "SMB設定"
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
        Me.grpSetting.Controls.Add(Me.ctlPrintFunctionEnable)
        Me.grpSetting.Controls.Add(Me.ctlNetBiosName)
        Me.grpSetting.Controls.Add(Me.ctlPrintServiceName)
        Me.grpSetting.Controls.Add(Me.ctlWorkGroup)
        Me.grpSetting.Controls.Add(Me.ctlWinsEnable)
        Me.grpSetting.Controls.Add(Me.ctlWinsAutoObtainSetting)
        Me.grpSetting.Controls.Add(Me.ctlPrimaryWinsServerIpAddress)
        Me.grpSetting.Controls.Add(Me.ctlSecondaryWinsServerIpAddress)
        Me.grpSetting.Controls.Add(Me.ctlSmbSendingEnable)
        Me.grpSetting.Controls.Add(Me.ctlNtlmUserAuth)
        Me.grpSetting.Controls.Add(Me.ctlNtlmSetting)
        Me.grpSetting.Controls.Add(Me.ctlDfsSetting)
        Me.grpSetting.Controls.Add(Me.ctlDirectHosting)
        Me.grpSetting.Controls.Add(Me.ctlWinsNodeTypeSetting)
        Me.grpSetting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpSetting.Location = New System.Drawing.Point(0, 20)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(1000, 524)
        Me.grpSetting.TabIndex = 1
        Me.grpSetting.TabStop = False
        '
        'ctlPrintFunctionEnable
        '
        Me.ctlPrintFunctionEnable.HelpText = ""
        Me.ctlPrintFunctionEnable.Location = New System.Drawing.Point(8, 16)
        Me.ctlPrintFunctionEnable.Name = "ctlPrintFunctionEnable"
        Me.ctlPrintFunctionEnable.Size = New System.Drawing.Size(496, 204)
        Me.ctlPrintFunctionEnable.TabIndex = 1
        Me.ctlPrintFunctionEnable.TitleText = "SMBプリントを使用する"
        '
        'ctlNetBiosName
        '
        Me.ctlNetBiosName.HelpText = ""
        Me.ctlNetBiosName.Location = New System.Drawing.Point(8, 16)
        Me.ctlNetBiosName.Name = "ctlNetBiosName"
        Me.ctlNetBiosName.Size = New System.Drawing.Size(496, 204)
        Me.ctlNetBiosName.TabIndex = 2
        Me.ctlNetBiosName.TitleText = "NetBIOS名"
        '
        'ctlPrintServiceName
        '
        Me.ctlPrintServiceName.HelpText = ""
        Me.ctlPrintServiceName.Location = New System.Drawing.Point(8, 16)
        Me.ctlPrintServiceName.Name = "ctlPrintServiceName"
        Me.ctlPrintServiceName.Size = New System.Drawing.Size(496, 204)
        Me.ctlPrintServiceName.TabIndex = 3
        Me.ctlPrintServiceName.TitleText = "プリントサービス名"
        '
        'ctlWorkGroup
        '
        Me.ctlWorkGroup.HelpText = ""
        Me.ctlWorkGroup.Location = New System.Drawing.Point(8, 16)
        Me.ctlWorkGroup.Name = "ctlWorkGroup"
        Me.ctlWorkGroup.Size = New System.Drawing.Size(496, 204)
        Me.ctlWorkGroup.TabIndex = 4
        Me.ctlWorkGroup.TitleText = "ワークグループ"
        '
        'ctlWinsEnable
        '
        Me.ctlWinsEnable.HelpText = ""
        Me.ctlWinsEnable.Location = New System.Drawing.Point(8, 16)
        Me.ctlWinsEnable.Name = "ctlWinsEnable"
        Me.ctlWinsEnable.Size = New System.Drawing.Size(496, 204)
        Me.ctlWinsEnable.TabIndex = 5
        Me.ctlWinsEnable.TitleText = "WINSを使用する"
        '
        'ctlWinsAutoObtainSetting
        '
        Me.ctlWinsAutoObtainSetting.HelpText = ""
        Me.ctlWinsAutoObtainSetting.Location = New System.Drawing.Point(8, 16)
        Me.ctlWinsAutoObtainSetting.Name = "ctlWinsAutoObtainSetting"
        Me.ctlWinsAutoObtainSetting.Size = New System.Drawing.Size(496, 204)
        Me.ctlWinsAutoObtainSetting.TabIndex = 6
        Me.ctlWinsAutoObtainSetting.TitleText = "WINSサーバを自動取得する"
        '
        'ctlPrimaryWinsServerIpAddress
        '
        Me.ctlPrimaryWinsServerIpAddress.HelpText = ""
        Me.ctlPrimaryWinsServerIpAddress.Location = New System.Drawing.Point(8, 16)
        Me.ctlPrimaryWinsServerIpAddress.Name = "ctlPrimaryWinsServerIpAddress"
        Me.ctlPrimaryWinsServerIpAddress.Size = New System.Drawing.Size(496, 204)
        Me.ctlPrimaryWinsServerIpAddress.TabIndex = 7
        Me.ctlPrimaryWinsServerIpAddress.TitleText = "プライマリWINSサーバ"
        '
        'ctlSecondaryWinsServerIpAddress
        '
        Me.ctlSecondaryWinsServerIpAddress.HelpText = ""
        Me.ctlSecondaryWinsServerIpAddress.Location = New System.Drawing.Point(8, 16)
        Me.ctlSecondaryWinsServerIpAddress.Name = "ctlSecondaryWinsServerIpAddress"
        Me.ctlSecondaryWinsServerIpAddress.Size = New System.Drawing.Size(496, 204)
        Me.ctlSecondaryWinsServerIpAddress.TabIndex = 8
        Me.ctlSecondaryWinsServerIpAddress.TitleText = "セカンダリWINSサーバ"
        '
        'ctlSmbSendingEnable
        '
        Me.ctlSmbSendingEnable.HelpText = ""
        Me.ctlSmbSendingEnable.Location = New System.Drawing.Point(8, 16)
        Me.ctlSmbSendingEnable.Name = "ctlSmbSendingEnable"
        Me.ctlSmbSendingEnable.Size = New System.Drawing.Size(496, 204)
        Me.ctlSmbSendingEnable.TabIndex = 9
        Me.ctlSmbSendingEnable.TitleText = "SMB送信を使用する"
        '
        'ctlNtlmUserAuth
        '
        Me.ctlNtlmUserAuth.HelpText = ""
        Me.ctlNtlmUserAuth.Location = New System.Drawing.Point(8, 16)
        Me.ctlNtlmUserAuth.Name = "ctlNtlmUserAuth"
        Me.ctlNtlmUserAuth.Size = New System.Drawing.Size(496, 204)
        Me.ctlNtlmUserAuth.TabIndex = 10
        Me.ctlNtlmUserAuth.TitleText = "NTLMユーザ認証"
        '
        'ctlNtlmSetting
        '
        Me.ctlNtlmSetting.HelpText = ""
        Me.ctlNtlmSetting.Location = New System.Drawing.Point(8, 16)
        Me.ctlNtlmSetting.Name = "ctlNtlmSetting"
        Me.ctlNtlmSetting.Size = New System.Drawing.Size(496, 204)
        Me.ctlNtlmSetting.TabIndex = 11
        Me.ctlNtlmSetting.TitleText = "NTLM設定"
        '
        'ctlDfsSetting
        '
        Me.ctlDfsSetting.HelpText = ""
        Me.ctlDfsSetting.Location = New System.Drawing.Point(8, 16)
        Me.ctlDfsSetting.Name = "ctlDfsSetting"
        Me.ctlDfsSetting.Size = New System.Drawing.Size(496, 204)
        Me.ctlDfsSetting.TabIndex = 12
        Me.ctlDfsSetting.TitleText = "DFS設定"
        '
        'ctlDirectHosting
        '
        Me.ctlDirectHosting.HelpText = ""
        Me.ctlDirectHosting.Location = New System.Drawing.Point(8, 16)
        Me.ctlDirectHosting.Name = "ctlDirectHosting"
        Me.ctlDirectHosting.Size = New System.Drawing.Size(496, 204)
        Me.ctlDirectHosting.TabIndex = 13
        Me.ctlDirectHosting.TitleText = "ダイレクトホスティング"
        '
        'ctlWinsNodeTypeSetting
        '
        Me.ctlWinsNodeTypeSetting.HelpText = ""
        Me.ctlWinsNodeTypeSetting.Location = New System.Drawing.Point(8, 16)
        Me.ctlWinsNodeTypeSetting.Name = "ctlWinsNodeTypeSetting"
        Me.ctlWinsNodeTypeSetting.Size = New System.Drawing.Size(496, 204)
        Me.ctlWinsNodeTypeSetting.TabIndex = 14
        Me.ctlWinsNodeTypeSetting.TitleText = "ノードタイプ"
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
        'MfpSmbSetting
        '
        Me.Controls.Add(Me.pnlDetail)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.lstSetting)
        Me.Controls.Add(Me.lblTitle_Acs)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.pnlRight)
        Me.Controls.Add(Me.pnlMode)
        Me.Name = "MfpSmbSetting"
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
    Friend WithEvents ctlPrintFunctionEnable As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend WithEvents ctlNetBiosName As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlPrintServiceName As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlWorkGroup As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlWinsEnable As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend WithEvents ctlWinsAutoObtainSetting As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend WithEvents ctlPrimaryWinsServerIpAddress As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlSecondaryWinsServerIpAddress As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlSmbSendingEnable As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend WithEvents ctlNtlmUserAuth As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend WithEvents ctlNtlmSetting As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
    Friend WithEvents ctlDfsSetting As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend WithEvents ctlDirectHosting As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend WithEvents ctlWinsNodeTypeSetting As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
End Class
End Namespace
