Namespace GUI.MdiChild.AdminSetting.Network
    <Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial Class MfpScanServiceSetting
        Inherits AbstractMfpView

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
            Me.components = New System.ComponentModel.Container()
            Me.pnlMode = New System.Windows.Forms.Panel()
            Me.txtTitle = New System.Windows.Forms.TextBox()
            Me.lblName = New System.Windows.Forms.Label()
            Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
            Me.pnlLeft = New System.Windows.Forms.Panel()
            Me.pnlRight = New System.Windows.Forms.Panel()
            Me.lblTitle_Acs = New System.Windows.Forms.Label()
            Me.lstSetting = New System.Windows.Forms.ListView()
            Me.Splitter1 = New System.Windows.Forms.Splitter()
            Me.pnlDetail = New System.Windows.Forms.Panel()
            Me.grpSetting = New System.Windows.Forms.GroupBox()
            Me.lblDetail = New System.Windows.Forms.Label()
            Me.ctlScanServiceScannerInfo = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText()
            Me.ctlScanServicePlaceName = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText()
            Me.ctlScanServiceScannerName = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText()
            Me.ctlScanServiceEnable = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck()
            Me.ctlScanServiceTimeOut = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText()
            Me.pnlMode.SuspendLayout()
            Me.pnlDetail.SuspendLayout()
            Me.grpSetting.SuspendLayout()
            Me.SuspendLayout()
            '
            'pnlMode
            '
            Me.pnlMode.Controls.Add(Me.txtTitle)
            Me.pnlMode.Controls.Add(Me.lblName)
            Me.pnlMode.Dock = System.Windows.Forms.DockStyle.Top
            Me.pnlMode.Location = New System.Drawing.Point(0, 0)
            Me.pnlMode.Name = "pnlMode"
            Me.pnlMode.Size = New System.Drawing.Size(529, 32)
            Me.pnlMode.TabIndex = 11
            '
            'txtTitle
            '
            Me.txtTitle.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.txtTitle.BackColor = System.Drawing.SystemColors.Control
            Me.txtTitle.BorderStyle = System.Windows.Forms.BorderStyle.None
            Me.txtTitle.Location = New System.Drawing.Point(8, 6)
            Me.txtTitle.Multiline = True
            Me.txtTitle.Name = "txtTitle"
            Me.txtTitle.ReadOnly = True
            Me.txtTitle.Size = New System.Drawing.Size(512, 20)
            Me.txtTitle.TabIndex = 13
            Me.txtTitle.TabStop = False
            Me.txtTitle.Text = "Webサービススキャン設定:"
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
            'pnlLeft
            '
            Me.pnlLeft.Dock = System.Windows.Forms.DockStyle.Left
            Me.pnlLeft.Location = New System.Drawing.Point(0, 32)
            Me.pnlLeft.Name = "pnlLeft"
            Me.pnlLeft.Size = New System.Drawing.Size(12, 440)
            Me.pnlLeft.TabIndex = 14
            '
            'pnlRight
            '
            Me.pnlRight.Dock = System.Windows.Forms.DockStyle.Right
            Me.pnlRight.Location = New System.Drawing.Point(517, 32)
            Me.pnlRight.Name = "pnlRight"
            Me.pnlRight.Size = New System.Drawing.Size(12, 440)
            Me.pnlRight.TabIndex = 15
            '
            'lblTitle_Acs
            '
            Me.lblTitle_Acs.Dock = System.Windows.Forms.DockStyle.Top
            Me.lblTitle_Acs.Location = New System.Drawing.Point(12, 32)
            Me.lblTitle_Acs.Name = "lblTitle_Acs"
            Me.lblTitle_Acs.Size = New System.Drawing.Size(505, 20)
            Me.lblTitle_Acs.TabIndex = 16
            Me.lblTitle_Acs.Text = "設定リスト"
            Me.lblTitle_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'lstSetting
            '
            Me.lstSetting.Dock = System.Windows.Forms.DockStyle.Top
            Me.lstSetting.ForeColor = System.Drawing.SystemColors.WindowText
            Me.lstSetting.Location = New System.Drawing.Point(12, 52)
            Me.lstSetting.Name = "lstSetting"
            Me.lstSetting.Size = New System.Drawing.Size(505, 168)
            Me.lstSetting.TabIndex = 17
            '
            'Splitter1
            '
            Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Top
            Me.Splitter1.Location = New System.Drawing.Point(12, 220)
            Me.Splitter1.Name = "Splitter1"
            Me.Splitter1.Size = New System.Drawing.Size(505, 4)
            Me.Splitter1.TabIndex = 18
            Me.Splitter1.TabStop = False
            '
            'pnlDetail
            '
            Me.pnlDetail.Controls.Add(Me.grpSetting)
            Me.pnlDetail.Controls.Add(Me.lblDetail)
            Me.pnlDetail.Dock = System.Windows.Forms.DockStyle.Fill
            Me.pnlDetail.Location = New System.Drawing.Point(12, 224)
            Me.pnlDetail.Name = "pnlDetail"
            Me.pnlDetail.Size = New System.Drawing.Size(505, 248)
            Me.pnlDetail.TabIndex = 19
            '
            'grpSetting
            '
            Me.grpSetting.Controls.Add(Me.ctlScanServiceTimeOut)
            Me.grpSetting.Controls.Add(Me.ctlScanServiceScannerInfo)
            Me.grpSetting.Controls.Add(Me.ctlScanServicePlaceName)
            Me.grpSetting.Controls.Add(Me.ctlScanServiceScannerName)
            Me.grpSetting.Controls.Add(Me.ctlScanServiceEnable)
            Me.grpSetting.Dock = System.Windows.Forms.DockStyle.Fill
            Me.grpSetting.Location = New System.Drawing.Point(0, 20)
            Me.grpSetting.Name = "grpSetting"
            Me.grpSetting.Size = New System.Drawing.Size(505, 228)
            Me.grpSetting.TabIndex = 6
            Me.grpSetting.TabStop = False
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
            'ctlScanServiceScannerInfo
            '
            Me.ctlScanServiceScannerInfo.HelpText = "スキャナ情報を設定します。"
            Me.ctlScanServiceScannerInfo.Location = New System.Drawing.Point(188, 84)
            Me.ctlScanServiceScannerInfo.Name = "ctlScanServiceScannerInfo"
            Me.ctlScanServiceScannerInfo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
            Me.ctlScanServiceScannerInfo.Size = New System.Drawing.Size(168, 68)
            Me.ctlScanServiceScannerInfo.TabIndex = 17
            Me.ctlScanServiceScannerInfo.TitleText = "スキャナ情報"
            '
            'ctlScanServicePlaceName
            '
            Me.ctlScanServicePlaceName.HelpText = "スキャナ設置場所を設定します。"
            Me.ctlScanServicePlaceName.Location = New System.Drawing.Point(188, 12)
            Me.ctlScanServicePlaceName.Name = "ctlScanServicePlaceName"
            Me.ctlScanServicePlaceName.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
            Me.ctlScanServicePlaceName.Size = New System.Drawing.Size(168, 68)
            Me.ctlScanServicePlaceName.TabIndex = 16
            Me.ctlScanServicePlaceName.TitleText = "スキャナ設置場所"
            '
            'ctlScanServiceScannerName
            '
            Me.ctlScanServiceScannerName.HelpText = "スキャナ名を設定します。"
            Me.ctlScanServiceScannerName.Location = New System.Drawing.Point(8, 84)
            Me.ctlScanServiceScannerName.Name = "ctlScanServiceScannerName"
            Me.ctlScanServiceScannerName.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
            Me.ctlScanServiceScannerName.Size = New System.Drawing.Size(168, 68)
            Me.ctlScanServiceScannerName.TabIndex = 15
            Me.ctlScanServiceScannerName.TitleText = "スキャナ名"
            '
            'ctlScanServiceEnable
            '
            Me.ctlScanServiceEnable.HelpText = "Webサービススキャンを使用するかどうかを設定します。"
            Me.ctlScanServiceEnable.Location = New System.Drawing.Point(12, 16)
            Me.ctlScanServiceEnable.Name = "ctlScanServiceEnable"
            Me.ctlScanServiceEnable.Size = New System.Drawing.Size(172, 64)
            Me.ctlScanServiceEnable.TabIndex = 14
            Me.ctlScanServiceEnable.TitleText = "Webサービススキャンを使用する"
            '
            'ctlScanServiceTimeOut
            '
            Me.ctlScanServiceTimeOut.HelpText = "タイムアウト時間を設定します。"
            Me.ctlScanServiceTimeOut.Location = New System.Drawing.Point(184, 152)
            Me.ctlScanServiceTimeOut.Name = "ctlScanServiceTimeOut"
            Me.ctlScanServiceTimeOut.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
            Me.ctlScanServiceTimeOut.Size = New System.Drawing.Size(168, 68)
            Me.ctlScanServiceTimeOut.TabIndex = 18
            Me.ctlScanServiceTimeOut.TitleText = "タイムアウト(秒)"
            '
            'MfpScanServiceSetting
            '
            Me.Controls.Add(Me.pnlDetail)
            Me.Controls.Add(Me.Splitter1)
            Me.Controls.Add(Me.lstSetting)
            Me.Controls.Add(Me.lblTitle_Acs)
            Me.Controls.Add(Me.pnlRight)
            Me.Controls.Add(Me.pnlLeft)
            Me.Controls.Add(Me.pnlMode)
            Me.Name = "MfpWebScanServiceSetting"
            Me.Size = New System.Drawing.Size(529, 472)
            Me.pnlMode.ResumeLayout(False)
            Me.pnlDetail.ResumeLayout(False)
            Me.grpSetting.ResumeLayout(False)
            Me.ResumeLayout(False)

        End Sub

        Friend WithEvents pnlMode As System.Windows.Forms.Panel
        Friend WithEvents lblName As System.Windows.Forms.Label
        Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
        Friend WithEvents txtTitle As System.Windows.Forms.TextBox
        Friend WithEvents pnlLeft As System.Windows.Forms.Panel
        Friend WithEvents pnlRight As System.Windows.Forms.Panel
        Friend WithEvents lblTitle_Acs As System.Windows.Forms.Label
        Friend WithEvents lstSetting As System.Windows.Forms.ListView
        Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
        Friend WithEvents pnlDetail As System.Windows.Forms.Panel
        Friend WithEvents grpSetting As System.Windows.Forms.GroupBox
        Friend WithEvents lblDetail As System.Windows.Forms.Label
        Friend WithEvents ctlScanServiceScannerInfo As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
        Friend WithEvents ctlScanServicePlaceName As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
        Friend WithEvents ctlScanServiceScannerName As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
        Friend WithEvents ctlScanServiceEnable As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
        Friend WithEvents ctlScanServiceTimeOut As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    End Class
End Namespace
