Namespace GUI.MdiChild.AdminSetting.Network
Partial Class MfpIppSetting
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
        Me.ctlIppSetting = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
        Me.ctlIppAcceptingJob = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
        Me.ctlIppPrintJob = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
        Me.ctlIppJobEnable = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
        Me.ctlIppJobCancel = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
        Me.ctlIppJobAttribute = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
        Me.ctlIppJobOperation = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
        Me.ctlIppPrinterAttribute = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
        Me.ctlIppPrinterName = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
        Me.ctlIppLocation = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
        Me.ctlIppInfo = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
        Me.ctlIppPrinterUri1 = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
        Me.ctlIppPrinterUri2 = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
        Me.ctlIppPrinterUri3 = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
        Me.ctlIppPrinterUri4 = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
        Me.ctlIppPrinterUri5 = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
        Me.ctlIppPrinterUri6 = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
        Me.ctlIppPrinterUri7 = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
        Me.ctlIppPrinterUri8 = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
        Me.ctlIppAuthSetting = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminIppAuthSetting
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
        Me.lblName.Text = "IPP設定"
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
        Me.grpSetting.Controls.Add(Me.ctlIppSetting)
        Me.grpSetting.Controls.Add(Me.ctlIppAcceptingJob)
        Me.grpSetting.Controls.Add(Me.ctlIppPrintJob)
        Me.grpSetting.Controls.Add(Me.ctlIppJobEnable)
        Me.grpSetting.Controls.Add(Me.ctlIppJobCancel)
        Me.grpSetting.Controls.Add(Me.ctlIppJobAttribute)
        Me.grpSetting.Controls.Add(Me.ctlIppJobOperation)
        Me.grpSetting.Controls.Add(Me.ctlIppPrinterAttribute)
        Me.grpSetting.Controls.Add(Me.ctlIppPrinterName)
        Me.grpSetting.Controls.Add(Me.ctlIppLocation)
        Me.grpSetting.Controls.Add(Me.ctlIppInfo)
        Me.grpSetting.Controls.Add(Me.ctlIppPrinterUri1)
        Me.grpSetting.Controls.Add(Me.ctlIppPrinterUri2)
        Me.grpSetting.Controls.Add(Me.ctlIppPrinterUri3)
        Me.grpSetting.Controls.Add(Me.ctlIppPrinterUri4)
        Me.grpSetting.Controls.Add(Me.ctlIppPrinterUri5)
        Me.grpSetting.Controls.Add(Me.ctlIppPrinterUri6)
        Me.grpSetting.Controls.Add(Me.ctlIppPrinterUri7)
        Me.grpSetting.Controls.Add(Me.ctlIppPrinterUri8)
        Me.grpSetting.Controls.Add(Me.ctlIppAuthSetting)
        Me.grpSetting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpSetting.Location = New System.Drawing.Point(0, 20)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(1000, 524)
        Me.grpSetting.TabIndex = 1
        Me.grpSetting.TabStop = False
        '
        'ctlIppSetting
        '
        Me.ctlIppSetting.HelpText = ""
        Me.ctlIppSetting.Location = New System.Drawing.Point(8, 16)
        Me.ctlIppSetting.Name = "ctlIppSetting"
        Me.ctlIppSetting.Size = New System.Drawing.Size(496, 204)
        Me.ctlIppSetting.TabIndex = 1
        Me.ctlIppSetting.TitleText = "IPPを使用する"
        '
        'ctlIppAcceptingJob
        '
        Me.ctlIppAcceptingJob.HelpText = ""
        Me.ctlIppAcceptingJob.Location = New System.Drawing.Point(8, 16)
        Me.ctlIppAcceptingJob.Name = "ctlIppAcceptingJob"
        Me.ctlIppAcceptingJob.Size = New System.Drawing.Size(496, 204)
        Me.ctlIppAcceptingJob.TabIndex = 2
        Me.ctlIppAcceptingJob.TitleText = "ジョブを受け付ける"
        '
        'ctlIppPrintJob
        '
        Me.ctlIppPrintJob.HelpText = ""
        Me.ctlIppPrintJob.Location = New System.Drawing.Point(8, 16)
        Me.ctlIppPrintJob.Name = "ctlIppPrintJob"
        Me.ctlIppPrintJob.Size = New System.Drawing.Size(496, 204)
        Me.ctlIppPrintJob.TabIndex = 3
        Me.ctlIppPrintJob.TitleText = "PrintJob"
        '
        'ctlIppJobEnable
        '
        Me.ctlIppJobEnable.HelpText = ""
        Me.ctlIppJobEnable.Location = New System.Drawing.Point(8, 16)
        Me.ctlIppJobEnable.Name = "ctlIppJobEnable"
        Me.ctlIppJobEnable.Size = New System.Drawing.Size(496, 204)
        Me.ctlIppJobEnable.TabIndex = 4
        Me.ctlIppJobEnable.TitleText = "ValidateJob"
        '
        'ctlIppJobCancel
        '
        Me.ctlIppJobCancel.HelpText = ""
        Me.ctlIppJobCancel.Location = New System.Drawing.Point(8, 16)
        Me.ctlIppJobCancel.Name = "ctlIppJobCancel"
        Me.ctlIppJobCancel.Size = New System.Drawing.Size(496, 204)
        Me.ctlIppJobCancel.TabIndex = 5
        Me.ctlIppJobCancel.TitleText = "CancelJob"
        '
        'ctlIppJobAttribute
        '
        Me.ctlIppJobAttribute.HelpText = ""
        Me.ctlIppJobAttribute.Location = New System.Drawing.Point(8, 16)
        Me.ctlIppJobAttribute.Name = "ctlIppJobAttribute"
        Me.ctlIppJobAttribute.Size = New System.Drawing.Size(496, 204)
        Me.ctlIppJobAttribute.TabIndex = 6
        Me.ctlIppJobAttribute.TitleText = "GetJobAttributes"
        '
        'ctlIppJobOperation
        '
        Me.ctlIppJobOperation.HelpText = ""
        Me.ctlIppJobOperation.Location = New System.Drawing.Point(8, 16)
        Me.ctlIppJobOperation.Name = "ctlIppJobOperation"
        Me.ctlIppJobOperation.Size = New System.Drawing.Size(496, 204)
        Me.ctlIppJobOperation.TabIndex = 7
        Me.ctlIppJobOperation.TitleText = "GetJobs"
        '
        'ctlIppPrinterAttribute
        '
        Me.ctlIppPrinterAttribute.HelpText = ""
        Me.ctlIppPrinterAttribute.Location = New System.Drawing.Point(8, 16)
        Me.ctlIppPrinterAttribute.Name = "ctlIppPrinterAttribute"
        Me.ctlIppPrinterAttribute.Size = New System.Drawing.Size(496, 204)
        Me.ctlIppPrinterAttribute.TabIndex = 8
        Me.ctlIppPrinterAttribute.TitleText = "GetPrinterAttributes"
        '
        'ctlIppPrinterName
        '
        Me.ctlIppPrinterName.HelpText = ""
        Me.ctlIppPrinterName.Location = New System.Drawing.Point(8, 16)
        Me.ctlIppPrinterName.Name = "ctlIppPrinterName"
        Me.ctlIppPrinterName.Size = New System.Drawing.Size(496, 204)
        Me.ctlIppPrinterName.TabIndex = 9
        Me.ctlIppPrinterName.TitleText = "プリンタ名"
        '
        'ctlIppLocation
        '
        Me.ctlIppLocation.HelpText = ""
        Me.ctlIppLocation.Location = New System.Drawing.Point(8, 16)
        Me.ctlIppLocation.Name = "ctlIppLocation"
        Me.ctlIppLocation.Size = New System.Drawing.Size(496, 204)
        Me.ctlIppLocation.TabIndex = 10
        Me.ctlIppLocation.TitleText = "設置場所"
        '
        'ctlIppInfo
        '
        Me.ctlIppInfo.HelpText = ""
        Me.ctlIppInfo.Location = New System.Drawing.Point(8, 16)
        Me.ctlIppInfo.Name = "ctlIppInfo"
        Me.ctlIppInfo.Size = New System.Drawing.Size(496, 204)
        Me.ctlIppInfo.TabIndex = 11
        Me.ctlIppInfo.TitleText = "プリンタ情報"
        '
        'ctlIppPrinterUri1
        '
        Me.ctlIppPrinterUri1.HelpText = ""
        Me.ctlIppPrinterUri1.Location = New System.Drawing.Point(8, 16)
        Me.ctlIppPrinterUri1.Name = "ctlIppPrinterUri1"
        Me.ctlIppPrinterUri1.Size = New System.Drawing.Size(496, 204)
        Me.ctlIppPrinterUri1.TabIndex = 12
        Me.ctlIppPrinterUri1.TitleText = "プリンタURI1"
        '
        'ctlIppPrinterUri2
        '
        Me.ctlIppPrinterUri2.HelpText = ""
        Me.ctlIppPrinterUri2.Location = New System.Drawing.Point(8, 16)
        Me.ctlIppPrinterUri2.Name = "ctlIppPrinterUri2"
        Me.ctlIppPrinterUri2.Size = New System.Drawing.Size(496, 204)
        Me.ctlIppPrinterUri2.TabIndex = 13
        Me.ctlIppPrinterUri2.TitleText = "プリンタURI2"
        '
        'ctlIppPrinterUri3
        '
        Me.ctlIppPrinterUri3.HelpText = ""
        Me.ctlIppPrinterUri3.Location = New System.Drawing.Point(8, 16)
        Me.ctlIppPrinterUri3.Name = "ctlIppPrinterUri3"
        Me.ctlIppPrinterUri3.Size = New System.Drawing.Size(496, 204)
        Me.ctlIppPrinterUri3.TabIndex = 14
        Me.ctlIppPrinterUri3.TitleText = "プリンタURI3"
        '
        'ctlIppPrinterUri4
        '
        Me.ctlIppPrinterUri4.HelpText = ""
        Me.ctlIppPrinterUri4.Location = New System.Drawing.Point(8, 16)
        Me.ctlIppPrinterUri4.Name = "ctlIppPrinterUri4"
        Me.ctlIppPrinterUri4.Size = New System.Drawing.Size(496, 204)
        Me.ctlIppPrinterUri4.TabIndex = 15
        Me.ctlIppPrinterUri4.TitleText = "プリンタURI4"
        '
        'ctlIppPrinterUri5
        '
        Me.ctlIppPrinterUri5.HelpText = ""
        Me.ctlIppPrinterUri5.Location = New System.Drawing.Point(8, 16)
        Me.ctlIppPrinterUri5.Name = "ctlIppPrinterUri5"
        Me.ctlIppPrinterUri5.Size = New System.Drawing.Size(496, 204)
        Me.ctlIppPrinterUri5.TabIndex = 16
        Me.ctlIppPrinterUri5.TitleText = "プリンタURI5"
        '
        'ctlIppPrinterUri6
        '
        Me.ctlIppPrinterUri6.HelpText = ""
        Me.ctlIppPrinterUri6.Location = New System.Drawing.Point(8, 16)
        Me.ctlIppPrinterUri6.Name = "ctlIppPrinterUri6"
        Me.ctlIppPrinterUri6.Size = New System.Drawing.Size(496, 204)
        Me.ctlIppPrinterUri6.TabIndex = 17
        Me.ctlIppPrinterUri6.TitleText = "プリンタURI6"
        '
        'ctlIppPrinterUri7
        '
        Me.ctlIppPrinterUri7.HelpText = ""
        Me.ctlIppPrinterUri7.Location = New System.Drawing.Point(8, 16)
        Me.ctlIppPrinterUri7.Name = "ctlIppPrinterUri7"
        Me.ctlIppPrinterUri7.Size = New System.Drawing.Size(496, 204)
        Me.ctlIppPrinterUri7.TabIndex = 18
        Me.ctlIppPrinterUri7.TitleText = "プリンタURI7"
        '
        'ctlIppPrinterUri8
        '
        Me.ctlIppPrinterUri8.HelpText = ""
        Me.ctlIppPrinterUri8.Location = New System.Drawing.Point(8, 16)
        Me.ctlIppPrinterUri8.Name = "ctlIppPrinterUri8"
        Me.ctlIppPrinterUri8.Size = New System.Drawing.Size(496, 204)
        Me.ctlIppPrinterUri8.TabIndex = 19
        Me.ctlIppPrinterUri8.TitleText = "プリンタURI8"
        '
        'ctlIppAuthSetting
        '
        Me.ctlIppAuthSetting.Location = New System.Drawing.Point(8, 16)
        Me.ctlIppAuthSetting.Name = "ctlIppAuthSetting"
        Me.ctlIppAuthSetting.Size = New System.Drawing.Size(496, 204)
        Me.ctlIppAuthSetting.TabIndex = 20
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
        'MfpIppSetting
        '
        Me.Controls.Add(Me.pnlDetail)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.lstSetting)
        Me.Controls.Add(Me.lblTitle_Acs)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.pnlRight)
        Me.Controls.Add(Me.pnlMode)
        Me.Name = "MfpIppSetting"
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
    Friend WithEvents ctlIppSetting As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend WithEvents ctlIppAcceptingJob As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend WithEvents ctlIppPrintJob As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend WithEvents ctlIppJobEnable As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend WithEvents ctlIppJobCancel As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend WithEvents ctlIppJobAttribute As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend WithEvents ctlIppJobOperation As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend WithEvents ctlIppPrinterAttribute As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend WithEvents ctlIppPrinterName As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlIppLocation As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlIppInfo As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlIppPrinterUri1 As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlIppPrinterUri2 As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlIppPrinterUri3 As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlIppPrinterUri4 As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlIppPrinterUri5 As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlIppPrinterUri6 As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlIppPrinterUri7 As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlIppPrinterUri8 As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlIppAuthSetting As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminIppAuthSetting
End Class
End Namespace
