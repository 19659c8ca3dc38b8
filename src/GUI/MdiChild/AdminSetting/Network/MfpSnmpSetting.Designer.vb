Namespace GUI.MdiChild.AdminSetting.Network
Partial Class MfpSnmpSetting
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
        Me.ctlSnmpEnable = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
        Me.ctlSnmpV1V2 = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
        Me.ctlSnmpV3 = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
        Me.ctlSnmpV1 = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
        Me.ctlSnmpUdpPortNo = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
        Me.ctlSnmpWriteCommunityPermission = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
        Me.ctlSnmpReadCommunityName = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
        Me.ctlSnmpWriteCommunityName = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
        Me.ctlSnmpContextName = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
        Me.ctlSnmpDiscoveryUser = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckText
        Me.ctlSnmpReadUserName = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminNamePasswordV3ReInput
        Me.ctlSnmpWriteUserName = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminNamePasswordV3ReInput
        Me.ctlV3AuthType = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
        Me.ctlV3Encryption = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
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
        Me.lblName.Text = "SNMP設定"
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
        Me.grpSetting.Controls.Add(Me.ctlSnmpEnable)
        Me.grpSetting.Controls.Add(Me.ctlSnmpV1V2)
        Me.grpSetting.Controls.Add(Me.ctlSnmpV3)
        Me.grpSetting.Controls.Add(Me.ctlSnmpV1)
        Me.grpSetting.Controls.Add(Me.ctlSnmpUdpPortNo)
        Me.grpSetting.Controls.Add(Me.ctlSnmpWriteCommunityPermission)
        Me.grpSetting.Controls.Add(Me.ctlSnmpReadCommunityName)
        Me.grpSetting.Controls.Add(Me.ctlSnmpWriteCommunityName)
        Me.grpSetting.Controls.Add(Me.ctlSnmpContextName)
        Me.grpSetting.Controls.Add(Me.ctlSnmpDiscoveryUser)
        Me.grpSetting.Controls.Add(Me.ctlSnmpReadUserName)
        Me.grpSetting.Controls.Add(Me.ctlSnmpWriteUserName)
        Me.grpSetting.Controls.Add(Me.ctlV3AuthType)
        Me.grpSetting.Controls.Add(Me.ctlV3Encryption)
        Me.grpSetting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpSetting.Location = New System.Drawing.Point(0, 20)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(1000, 524)
        Me.grpSetting.TabIndex = 1
        Me.grpSetting.TabStop = False
        '
        'ctlSnmpEnable
        '
        Me.ctlSnmpEnable.HelpText = ""
        Me.ctlSnmpEnable.Location = New System.Drawing.Point(8, 16)
        Me.ctlSnmpEnable.Name = "ctlSnmpEnable"
        Me.ctlSnmpEnable.Size = New System.Drawing.Size(496, 204)
        Me.ctlSnmpEnable.TabIndex = 1
        Me.ctlSnmpEnable.TitleText = "SNMPを使用する"
        '
        'ctlSnmpV1V2
        '
        Me.ctlSnmpV1V2.HelpText = ""
        Me.ctlSnmpV1V2.Location = New System.Drawing.Point(8, 16)
        Me.ctlSnmpV1V2.Name = "ctlSnmpV1V2"
        Me.ctlSnmpV1V2.Size = New System.Drawing.Size(496, 204)
        Me.ctlSnmpV1V2.TabIndex = 2
        Me.ctlSnmpV1V2.TitleText = "SNMP v1/v2c"
        '
        'ctlSnmpV3
        '
        Me.ctlSnmpV3.HelpText = ""
        Me.ctlSnmpV3.Location = New System.Drawing.Point(8, 16)
        Me.ctlSnmpV3.Name = "ctlSnmpV3"
        Me.ctlSnmpV3.Size = New System.Drawing.Size(496, 204)
        Me.ctlSnmpV3.TabIndex = 3
        Me.ctlSnmpV3.TitleText = "SNMP v3"
        '
        'ctlSnmpV1
        '
        Me.ctlSnmpV1.HelpText = ""
        Me.ctlSnmpV1.Location = New System.Drawing.Point(8, 16)
        Me.ctlSnmpV1.Name = "ctlSnmpV1"
        Me.ctlSnmpV1.Size = New System.Drawing.Size(496, 204)
        Me.ctlSnmpV1.TabIndex = 4
        Me.ctlSnmpV1.TitleText = "SNMP v1"
        '
        'ctlSnmpUdpPortNo
        '
        Me.ctlSnmpUdpPortNo.HelpText = ""
        Me.ctlSnmpUdpPortNo.Location = New System.Drawing.Point(8, 16)
        Me.ctlSnmpUdpPortNo.Name = "ctlSnmpUdpPortNo"
        Me.ctlSnmpUdpPortNo.Size = New System.Drawing.Size(496, 204)
        Me.ctlSnmpUdpPortNo.TabIndex = 5
        Me.ctlSnmpUdpPortNo.TitleText = "UDPポート番号"
        '
        'ctlSnmpWriteCommunityPermission
        '
        Me.ctlSnmpWriteCommunityPermission.HelpText = ""
        Me.ctlSnmpWriteCommunityPermission.Location = New System.Drawing.Point(8, 16)
        Me.ctlSnmpWriteCommunityPermission.Name = "ctlSnmpWriteCommunityPermission"
        Me.ctlSnmpWriteCommunityPermission.Size = New System.Drawing.Size(496, 204)
        Me.ctlSnmpWriteCommunityPermission.TabIndex = 6
        Me.ctlSnmpWriteCommunityPermission.TitleText = "Write許可"
        '
        'ctlSnmpReadCommunityName
        '
        Me.ctlSnmpReadCommunityName.HelpText = ""
        Me.ctlSnmpReadCommunityName.Location = New System.Drawing.Point(8, 16)
        Me.ctlSnmpReadCommunityName.Name = "ctlSnmpReadCommunityName"
        Me.ctlSnmpReadCommunityName.Size = New System.Drawing.Size(496, 204)
        Me.ctlSnmpReadCommunityName.TabIndex = 7
        Me.ctlSnmpReadCommunityName.TitleText = "Readコミュニティ名"
        '
        'ctlSnmpWriteCommunityName
        '
        Me.ctlSnmpWriteCommunityName.HelpText = ""
        Me.ctlSnmpWriteCommunityName.Location = New System.Drawing.Point(8, 16)
        Me.ctlSnmpWriteCommunityName.Name = "ctlSnmpWriteCommunityName"
        Me.ctlSnmpWriteCommunityName.Size = New System.Drawing.Size(496, 204)
        Me.ctlSnmpWriteCommunityName.TabIndex = 8
        Me.ctlSnmpWriteCommunityName.TitleText = "Writeコミュニティ名"
        '
        'ctlSnmpContextName
        '
        Me.ctlSnmpContextName.HelpText = ""
        Me.ctlSnmpContextName.Location = New System.Drawing.Point(8, 16)
        Me.ctlSnmpContextName.Name = "ctlSnmpContextName"
        Me.ctlSnmpContextName.Size = New System.Drawing.Size(496, 204)
        Me.ctlSnmpContextName.TabIndex = 9
        Me.ctlSnmpContextName.TitleText = "コンテキスト名"
        '
        'ctlSnmpDiscoveryUser
        '
        Me.ctlSnmpDiscoveryUser.Location = New System.Drawing.Point(8, 16)
        Me.ctlSnmpDiscoveryUser.Name = "ctlSnmpDiscoveryUser"
        Me.ctlSnmpDiscoveryUser.Size = New System.Drawing.Size(496, 204)
        Me.ctlSnmpDiscoveryUser.TabIndex = 10
        '
        'ctlSnmpReadUserName
        '
        Me.ctlSnmpReadUserName.Location = New System.Drawing.Point(8, 16)
        Me.ctlSnmpReadUserName.Name = "ctlSnmpReadUserName"
        Me.ctlSnmpReadUserName.Size = New System.Drawing.Size(496, 204)
        Me.ctlSnmpReadUserName.TabIndex = 11
        '
        'ctlSnmpWriteUserName
        '
        Me.ctlSnmpWriteUserName.Location = New System.Drawing.Point(8, 16)
        Me.ctlSnmpWriteUserName.Name = "ctlSnmpWriteUserName"
        Me.ctlSnmpWriteUserName.Size = New System.Drawing.Size(496, 204)
        Me.ctlSnmpWriteUserName.TabIndex = 12
        '
        'ctlV3AuthType
        '
        Me.ctlV3AuthType.HelpText = ""
        Me.ctlV3AuthType.Location = New System.Drawing.Point(8, 16)
        Me.ctlV3AuthType.Name = "ctlV3AuthType"
        Me.ctlV3AuthType.Size = New System.Drawing.Size(496, 204)
        Me.ctlV3AuthType.TabIndex = 13
        Me.ctlV3AuthType.TitleText = "認証方式"
        '
        'ctlV3Encryption
        '
        Me.ctlV3Encryption.HelpText = ""
        Me.ctlV3Encryption.Location = New System.Drawing.Point(8, 16)
        Me.ctlV3Encryption.Name = "ctlV3Encryption"
        Me.ctlV3Encryption.Size = New System.Drawing.Size(496, 204)
        Me.ctlV3Encryption.TabIndex = 14
        Me.ctlV3Encryption.TitleText = "暗号化方式"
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
        'MfpSnmpSetting
        '
        Me.Controls.Add(Me.pnlDetail)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.lstSetting)
        Me.Controls.Add(Me.lblTitle_Acs)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.pnlRight)
        Me.Controls.Add(Me.pnlMode)
        Me.Name = "MfpSnmpSetting"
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
    Friend WithEvents ctlSnmpEnable As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend WithEvents ctlSnmpV1V2 As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend WithEvents ctlSnmpV3 As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend WithEvents ctlSnmpV1 As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend WithEvents ctlSnmpUdpPortNo As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlSnmpWriteCommunityPermission As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend WithEvents ctlSnmpReadCommunityName As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlSnmpWriteCommunityName As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlSnmpContextName As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlSnmpDiscoveryUser As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckText
    Friend WithEvents ctlSnmpReadUserName As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminNamePasswordV3ReInput
    Friend WithEvents ctlSnmpWriteUserName As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminNamePasswordV3ReInput
    Friend WithEvents ctlV3AuthType As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
    Friend WithEvents ctlV3Encryption As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
End Class
End Namespace
