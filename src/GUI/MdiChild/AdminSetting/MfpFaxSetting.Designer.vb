Namespace GUI.MdiChild.AdminSetting
Partial Class MfpFaxSetting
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
        Me.ctlFaxID = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
        Me.ctlFaxIdName = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminListFaxIdName
        Me.ctlTtiInfo = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
        Me.ctlRtiInfo = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
        Me.ctlPrintReceiversName = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
        Me.ctlDialType = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
        Me.ctlReceiveType = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
        Me.ctlNumberOfReceive = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
        Me.ctlNumberOfRedial = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
        Me.ctlIntervalOfRedial = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
        Me.ctlAutoCircuitChange = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminAutoCircuitChange
        Me.ctlAnsweringDevice = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
        Me.ctlSoundEnable = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
        Me.ctlSoundVolume = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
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
        Me.lblName.Text = "ファクス設定"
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
        Me.grpSetting.Controls.Add(Me.ctlFaxID)
        Me.grpSetting.Controls.Add(Me.ctlFaxIdName)
        Me.grpSetting.Controls.Add(Me.ctlTtiInfo)
        Me.grpSetting.Controls.Add(Me.ctlRtiInfo)
        Me.grpSetting.Controls.Add(Me.ctlPrintReceiversName)
        Me.grpSetting.Controls.Add(Me.ctlDialType)
        Me.grpSetting.Controls.Add(Me.ctlReceiveType)
        Me.grpSetting.Controls.Add(Me.ctlNumberOfReceive)
        Me.grpSetting.Controls.Add(Me.ctlNumberOfRedial)
        Me.grpSetting.Controls.Add(Me.ctlIntervalOfRedial)
        Me.grpSetting.Controls.Add(Me.ctlAutoCircuitChange)
        Me.grpSetting.Controls.Add(Me.ctlAnsweringDevice)
        Me.grpSetting.Controls.Add(Me.ctlSoundEnable)
        Me.grpSetting.Controls.Add(Me.ctlSoundVolume)
        Me.grpSetting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpSetting.Location = New System.Drawing.Point(0, 20)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(1000, 524)
        Me.grpSetting.TabIndex = 1
        Me.grpSetting.TabStop = False
        '
        'ctlFaxID
        '
        Me.ctlFaxID.HelpText = ""
        Me.ctlFaxID.Location = New System.Drawing.Point(8, 16)
        Me.ctlFaxID.Name = "ctlFaxID"
        Me.ctlFaxID.Size = New System.Drawing.Size(496, 204)
        Me.ctlFaxID.TabIndex = 1
        Me.ctlFaxID.TitleText = "ファクスID"
        '
        'ctlFaxIdName
        '
        Me.ctlFaxIdName.Location = New System.Drawing.Point(8, 16)
        Me.ctlFaxIdName.Name = "ctlFaxIdName"
        Me.ctlFaxIdName.Size = New System.Drawing.Size(496, 204)
        Me.ctlFaxIdName.TabIndex = 2
        '
        'ctlTtiInfo
        '
        Me.ctlTtiInfo.HelpText = ""
        Me.ctlTtiInfo.Location = New System.Drawing.Point(8, 16)
        Me.ctlTtiInfo.Name = "ctlTtiInfo"
        Me.ctlTtiInfo.Size = New System.Drawing.Size(496, 204)
        Me.ctlTtiInfo.TabIndex = 3
        Me.ctlTtiInfo.TitleText = "TTI"
        '
        'ctlRtiInfo
        '
        Me.ctlRtiInfo.HelpText = ""
        Me.ctlRtiInfo.Location = New System.Drawing.Point(8, 16)
        Me.ctlRtiInfo.Name = "ctlRtiInfo"
        Me.ctlRtiInfo.Size = New System.Drawing.Size(496, 204)
        Me.ctlRtiInfo.TabIndex = 4
        Me.ctlRtiInfo.TitleText = "RTI"
        '
        'ctlPrintReceiversName
        '
        Me.ctlPrintReceiversName.HelpText = ""
        Me.ctlPrintReceiversName.Location = New System.Drawing.Point(8, 16)
        Me.ctlPrintReceiversName.Name = "ctlPrintReceiversName"
        Me.ctlPrintReceiversName.Size = New System.Drawing.Size(496, 204)
        Me.ctlPrintReceiversName.TabIndex = 5
        Me.ctlPrintReceiversName.TitleText = "受信者名を印字する"
        '
        'ctlDialType
        '
        Me.ctlDialType.HelpText = ""
        Me.ctlDialType.Location = New System.Drawing.Point(8, 16)
        Me.ctlDialType.Name = "ctlDialType"
        Me.ctlDialType.Size = New System.Drawing.Size(496, 204)
        Me.ctlDialType.TabIndex = 6
        Me.ctlDialType.TitleText = "ダイヤル種別"
        '
        'ctlReceiveType
        '
        Me.ctlReceiveType.HelpText = ""
        Me.ctlReceiveType.Location = New System.Drawing.Point(8, 16)
        Me.ctlReceiveType.Name = "ctlReceiveType"
        Me.ctlReceiveType.Size = New System.Drawing.Size(496, 204)
        Me.ctlReceiveType.TabIndex = 7
        Me.ctlReceiveType.TitleText = "受信モード"
        '
        'ctlNumberOfReceive
        '
        Me.ctlNumberOfReceive.HelpText = ""
        Me.ctlNumberOfReceive.Location = New System.Drawing.Point(8, 16)
        Me.ctlNumberOfReceive.Name = "ctlNumberOfReceive"
        Me.ctlNumberOfReceive.Size = New System.Drawing.Size(496, 204)
        Me.ctlNumberOfReceive.TabIndex = 8
        Me.ctlNumberOfReceive.TitleText = "呼出回数"
        '
        'ctlNumberOfRedial
        '
        Me.ctlNumberOfRedial.HelpText = ""
        Me.ctlNumberOfRedial.Location = New System.Drawing.Point(8, 16)
        Me.ctlNumberOfRedial.Name = "ctlNumberOfRedial"
        Me.ctlNumberOfRedial.Size = New System.Drawing.Size(496, 204)
        Me.ctlNumberOfRedial.TabIndex = 9
        Me.ctlNumberOfRedial.TitleText = "リダイヤル回数"
        '
        'ctlIntervalOfRedial
        '
        Me.ctlIntervalOfRedial.HelpText = ""
        Me.ctlIntervalOfRedial.Location = New System.Drawing.Point(8, 16)
        Me.ctlIntervalOfRedial.Name = "ctlIntervalOfRedial"
        Me.ctlIntervalOfRedial.Size = New System.Drawing.Size(496, 204)
        Me.ctlIntervalOfRedial.TabIndex = 10
        Me.ctlIntervalOfRedial.TitleText = "リダイヤル間隔"
        '
        'ctlAutoCircuitChange
        '
        Me.ctlAutoCircuitChange.Location = New System.Drawing.Point(8, 16)
        Me.ctlAutoCircuitChange.Name = "ctlAutoCircuitChange"
        Me.ctlAutoCircuitChange.Size = New System.Drawing.Size(496, 204)
        Me.ctlAutoCircuitChange.TabIndex = 11
        '
        'ctlAnsweringDevice
        '
        Me.ctlAnsweringDevice.HelpText = ""
        Me.ctlAnsweringDevice.Location = New System.Drawing.Point(8, 16)
        Me.ctlAnsweringDevice.Name = "ctlAnsweringDevice"
        Me.ctlAnsweringDevice.Size = New System.Drawing.Size(496, 204)
        Me.ctlAnsweringDevice.TabIndex = 12
        Me.ctlAnsweringDevice.TitleText = "留守番電話を接続する"
        '
        'ctlSoundEnable
        '
        Me.ctlSoundEnable.HelpText = ""
        Me.ctlSoundEnable.Location = New System.Drawing.Point(8, 16)
        Me.ctlSoundEnable.Name = "ctlSoundEnable"
        Me.ctlSoundEnable.Size = New System.Drawing.Size(496, 204)
        Me.ctlSoundEnable.TabIndex = 13
        Me.ctlSoundEnable.TitleText = "回線モニタ音"
        '
        'ctlSoundVolume
        '
        Me.ctlSoundVolume.HelpText = ""
        Me.ctlSoundVolume.Location = New System.Drawing.Point(8, 16)
        Me.ctlSoundVolume.Name = "ctlSoundVolume"
        Me.ctlSoundVolume.Size = New System.Drawing.Size(496, 204)
        Me.ctlSoundVolume.TabIndex = 14
        Me.ctlSoundVolume.TitleText = "回線モニタ音量"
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
        'MfpFaxSetting
        '
        Me.Controls.Add(Me.pnlDetail)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.lstSetting)
        Me.Controls.Add(Me.lblTitle_Acs)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.pnlRight)
        Me.Controls.Add(Me.pnlMode)
        Me.Name = "MfpFaxSetting"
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
    Friend WithEvents ctlFaxID As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlFaxIdName As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminListFaxIdName
    Friend WithEvents ctlTtiInfo As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
    Friend WithEvents ctlRtiInfo As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
    Friend WithEvents ctlPrintReceiversName As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend WithEvents ctlDialType As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
    Friend WithEvents ctlReceiveType As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
    Friend WithEvents ctlNumberOfReceive As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlNumberOfRedial As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlIntervalOfRedial As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlAutoCircuitChange As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminAutoCircuitChange
    Friend WithEvents ctlAnsweringDevice As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend WithEvents ctlSoundEnable As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend WithEvents ctlSoundVolume As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
End Class
End Namespace
