Namespace GUI.MdiChild.AdminSetting.PowerManage
Partial Class MfpWeeklyTimerSetting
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
        Me.ctlWeeklyTimerEnable = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
        Me.ctlWeeklyTimerMon = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckText
        Me.ctlWeeklyTimerTue = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckText
        Me.ctlWeeklyTimerWed = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckText
        Me.ctlWeeklyTimerThu = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckText
        Me.ctlWeeklyTimerFri = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckText
        Me.ctlWeeklyTimerSat = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckText
        Me.ctlWeeklyTimerSun = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckText
        Me.ctlWeeklyTimerLunchTimeOff = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckText
        Me.ctlWeeklyTimerOverTime = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
        Me.ctlWeeklyTimerOverTimePassword = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckText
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
        Me.lblName.Text = "ウィークリータイマー設定"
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
        Me.grpSetting.Controls.Add(Me.ctlWeeklyTimerEnable)
        Me.grpSetting.Controls.Add(Me.ctlWeeklyTimerMon)
        Me.grpSetting.Controls.Add(Me.ctlWeeklyTimerTue)
        Me.grpSetting.Controls.Add(Me.ctlWeeklyTimerWed)
        Me.grpSetting.Controls.Add(Me.ctlWeeklyTimerThu)
        Me.grpSetting.Controls.Add(Me.ctlWeeklyTimerFri)
        Me.grpSetting.Controls.Add(Me.ctlWeeklyTimerSat)
        Me.grpSetting.Controls.Add(Me.ctlWeeklyTimerSun)
        Me.grpSetting.Controls.Add(Me.ctlWeeklyTimerLunchTimeOff)
        Me.grpSetting.Controls.Add(Me.ctlWeeklyTimerOverTime)
        Me.grpSetting.Controls.Add(Me.ctlWeeklyTimerOverTimePassword)
        Me.grpSetting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpSetting.Location = New System.Drawing.Point(0, 20)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(1000, 524)
        Me.grpSetting.TabIndex = 1
        Me.grpSetting.TabStop = False
        '
        'ctlWeeklyTimerEnable
        '
        Me.ctlWeeklyTimerEnable.HelpText = ""
        Me.ctlWeeklyTimerEnable.Location = New System.Drawing.Point(8, 16)
        Me.ctlWeeklyTimerEnable.Name = "ctlWeeklyTimerEnable"
        Me.ctlWeeklyTimerEnable.Size = New System.Drawing.Size(496, 204)
        Me.ctlWeeklyTimerEnable.TabIndex = 1
        Me.ctlWeeklyTimerEnable.TitleText = "ウィークリータイマーを使用する"
        '
        'ctlWeeklyTimerMon
        '
        Me.ctlWeeklyTimerMon.Location = New System.Drawing.Point(8, 16)
        Me.ctlWeeklyTimerMon.Name = "ctlWeeklyTimerMon"
        Me.ctlWeeklyTimerMon.Size = New System.Drawing.Size(496, 204)
        Me.ctlWeeklyTimerMon.TabIndex = 2
        '
        'ctlWeeklyTimerTue
        '
        Me.ctlWeeklyTimerTue.Location = New System.Drawing.Point(8, 16)
        Me.ctlWeeklyTimerTue.Name = "ctlWeeklyTimerTue"
        Me.ctlWeeklyTimerTue.Size = New System.Drawing.Size(496, 204)
        Me.ctlWeeklyTimerTue.TabIndex = 3
        '
        'ctlWeeklyTimerWed
        '
        Me.ctlWeeklyTimerWed.Location = New System.Drawing.Point(8, 16)
        Me.ctlWeeklyTimerWed.Name = "ctlWeeklyTimerWed"
        Me.ctlWeeklyTimerWed.Size = New System.Drawing.Size(496, 204)
        Me.ctlWeeklyTimerWed.TabIndex = 4
        '
        'ctlWeeklyTimerThu
        '
        Me.ctlWeeklyTimerThu.Location = New System.Drawing.Point(8, 16)
        Me.ctlWeeklyTimerThu.Name = "ctlWeeklyTimerThu"
        Me.ctlWeeklyTimerThu.Size = New System.Drawing.Size(496, 204)
        Me.ctlWeeklyTimerThu.TabIndex = 5
        '
        'ctlWeeklyTimerFri
        '
        Me.ctlWeeklyTimerFri.Location = New System.Drawing.Point(8, 16)
        Me.ctlWeeklyTimerFri.Name = "ctlWeeklyTimerFri"
        Me.ctlWeeklyTimerFri.Size = New System.Drawing.Size(496, 204)
        Me.ctlWeeklyTimerFri.TabIndex = 6
        '
        'ctlWeeklyTimerSat
        '
        Me.ctlWeeklyTimerSat.Location = New System.Drawing.Point(8, 16)
        Me.ctlWeeklyTimerSat.Name = "ctlWeeklyTimerSat"
        Me.ctlWeeklyTimerSat.Size = New System.Drawing.Size(496, 204)
        Me.ctlWeeklyTimerSat.TabIndex = 7
        '
        'ctlWeeklyTimerSun
        '
        Me.ctlWeeklyTimerSun.Location = New System.Drawing.Point(8, 16)
        Me.ctlWeeklyTimerSun.Name = "ctlWeeklyTimerSun"
        Me.ctlWeeklyTimerSun.Size = New System.Drawing.Size(496, 204)
        Me.ctlWeeklyTimerSun.TabIndex = 8
        '
        'ctlWeeklyTimerLunchTimeOff
        '
        Me.ctlWeeklyTimerLunchTimeOff.Location = New System.Drawing.Point(8, 16)
        Me.ctlWeeklyTimerLunchTimeOff.Name = "ctlWeeklyTimerLunchTimeOff"
        Me.ctlWeeklyTimerLunchTimeOff.Size = New System.Drawing.Size(496, 204)
        Me.ctlWeeklyTimerLunchTimeOff.TabIndex = 9
        '
        'ctlWeeklyTimerOverTime
        '
        Me.ctlWeeklyTimerOverTime.HelpText = ""
        Me.ctlWeeklyTimerOverTime.Location = New System.Drawing.Point(8, 16)
        Me.ctlWeeklyTimerOverTime.Name = "ctlWeeklyTimerOverTime"
        Me.ctlWeeklyTimerOverTime.Size = New System.Drawing.Size(496, 204)
        Me.ctlWeeklyTimerOverTime.TabIndex = 10
        Me.ctlWeeklyTimerOverTime.TitleText = "時間外使用を許可する"
        '
        'ctlWeeklyTimerOverTimePassword
        '
        Me.ctlWeeklyTimerOverTimePassword.Location = New System.Drawing.Point(8, 16)
        Me.ctlWeeklyTimerOverTimePassword.Name = "ctlWeeklyTimerOverTimePassword"
        Me.ctlWeeklyTimerOverTimePassword.Size = New System.Drawing.Size(496, 204)
        Me.ctlWeeklyTimerOverTimePassword.TabIndex = 11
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
        'MfpWeeklyTimerSetting
        '
        Me.Controls.Add(Me.pnlDetail)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.lstSetting)
        Me.Controls.Add(Me.lblTitle_Acs)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.pnlRight)
        Me.Controls.Add(Me.pnlMode)
        Me.Name = "MfpWeeklyTimerSetting"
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
    Friend WithEvents ctlWeeklyTimerEnable As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend WithEvents ctlWeeklyTimerMon As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckText
    Friend WithEvents ctlWeeklyTimerTue As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckText
    Friend WithEvents ctlWeeklyTimerWed As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckText
    Friend WithEvents ctlWeeklyTimerThu As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckText
    Friend WithEvents ctlWeeklyTimerFri As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckText
    Friend WithEvents ctlWeeklyTimerSat As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckText
    Friend WithEvents ctlWeeklyTimerSun As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckText
    Friend WithEvents ctlWeeklyTimerLunchTimeOff As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckText
    Friend WithEvents ctlWeeklyTimerOverTime As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend WithEvents ctlWeeklyTimerOverTimePassword As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckText
End Class
End Namespace
