Namespace GUI.MdiChild.AdminSetting
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MfpReferGroupSetting
    Inherits AbstractMfpView

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlLeft = New System.Windows.Forms.Panel()
        Me.pnlMode = New System.Windows.Forms.Panel()
        Me.lblName = New System.Windows.Forms.Label()
        Me.pnlDetail = New System.Windows.Forms.Panel()
        Me.grpSetting = New System.Windows.Forms.GroupBox()
        Me.ctlReferLevel19 = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminReferGroup()
        Me.ctlReferLevel18 = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminReferGroup()
        Me.ctlReferLevel17 = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminReferGroup()
        Me.ctlReferLevel16 = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminReferGroup()
        Me.ctlReferLevel15 = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminReferGroup()
        Me.ctlReferLevel14 = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminReferGroup()
        Me.ctlReferLevel13 = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminReferGroup()
        Me.ctlReferLevel12 = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminReferGroup()
        Me.ctlReferLevel11 = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminReferGroup()
        Me.ctlReferLevel10 = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminReferGroup()
        Me.ctlReferLevel09 = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminReferGroup()
        Me.ctlReferLevel08 = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminReferGroup()
        Me.ctlReferLevel07 = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminReferGroup()
        Me.ctlReferLevel06 = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminReferGroup()
        Me.ctlReferLevel05 = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminReferGroup()
        Me.ctlReferLevel04 = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminReferGroup()
        Me.ctlReferLevel03 = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminReferGroup()
        Me.ctlReferLevel02 = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminReferGroup()
        Me.ctlReferLevel01 = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminReferGroup()
        Me.ctlReferLevel20 = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminReferGroup()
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
        Me.pnlLeft.Size = New System.Drawing.Size(12, 736)
        Me.pnlLeft.TabIndex = 9
        '
        'pnlMode
        '
        Me.pnlMode.Controls.Add(Me.lblName)
        Me.pnlMode.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlMode.Location = New System.Drawing.Point(0, 0)
        Me.pnlMode.Name = "pnlMode"
        Me.pnlMode.Size = New System.Drawing.Size(1024, 32)
        Me.pnlMode.TabIndex = 8
        '
        'lblName
        '
        Me.lblName.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblName.Location = New System.Drawing.Point(4, 8)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(1016, 20)
        Me.lblName.TabIndex = 0
        Me.lblName.Text = "参照レベル設定"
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
        Me.grpSetting.Controls.Add(Me.ctlReferLevel19)
        Me.grpSetting.Controls.Add(Me.ctlReferLevel18)
        Me.grpSetting.Controls.Add(Me.ctlReferLevel17)
        Me.grpSetting.Controls.Add(Me.ctlReferLevel16)
        Me.grpSetting.Controls.Add(Me.ctlReferLevel15)
        Me.grpSetting.Controls.Add(Me.ctlReferLevel14)
        Me.grpSetting.Controls.Add(Me.ctlReferLevel13)
        Me.grpSetting.Controls.Add(Me.ctlReferLevel12)
        Me.grpSetting.Controls.Add(Me.ctlReferLevel11)
        Me.grpSetting.Controls.Add(Me.ctlReferLevel10)
        Me.grpSetting.Controls.Add(Me.ctlReferLevel09)
        Me.grpSetting.Controls.Add(Me.ctlReferLevel08)
        Me.grpSetting.Controls.Add(Me.ctlReferLevel07)
        Me.grpSetting.Controls.Add(Me.ctlReferLevel06)
        Me.grpSetting.Controls.Add(Me.ctlReferLevel05)
        Me.grpSetting.Controls.Add(Me.ctlReferLevel04)
        Me.grpSetting.Controls.Add(Me.ctlReferLevel03)
        Me.grpSetting.Controls.Add(Me.ctlReferLevel02)
        Me.grpSetting.Controls.Add(Me.ctlReferLevel01)
        Me.grpSetting.Controls.Add(Me.ctlReferLevel20)
        Me.grpSetting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpSetting.Location = New System.Drawing.Point(0, 20)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(1000, 524)
        Me.grpSetting.TabIndex = 6
        Me.grpSetting.TabStop = False
        '
        'ctlReferLevel19
        '
        Me.ctlReferLevel19.HelpText = "参照許可のグループ名と参照レベルを設定します。"
        Me.ctlReferLevel19.LevelText = "レベル"
        Me.ctlReferLevel19.Location = New System.Drawing.Point(632, 420)
        Me.ctlReferLevel19.Name = "ctlReferLevel19"
        Me.ctlReferLevel19.Size = New System.Drawing.Size(204, 96)
        Me.ctlReferLevel19.TabIndex = 19
        Me.ctlReferLevel19.TitleText = "グループ名"
        '
        'ctlReferLevel18
        '
        Me.ctlReferLevel18.HelpText = "参照許可のグループ名と参照レベルを設定します。"
        Me.ctlReferLevel18.LevelText = "レベル"
        Me.ctlReferLevel18.Location = New System.Drawing.Point(632, 320)
        Me.ctlReferLevel18.Name = "ctlReferLevel18"
        Me.ctlReferLevel18.Size = New System.Drawing.Size(204, 96)
        Me.ctlReferLevel18.TabIndex = 18
        Me.ctlReferLevel18.TitleText = "グループ名"
        '
        'ctlReferLevel17
        '
        Me.ctlReferLevel17.HelpText = "参照許可のグループ名と参照レベルを設定します。"
        Me.ctlReferLevel17.LevelText = "レベル"
        Me.ctlReferLevel17.Location = New System.Drawing.Point(632, 220)
        Me.ctlReferLevel17.Name = "ctlReferLevel17"
        Me.ctlReferLevel17.Size = New System.Drawing.Size(204, 96)
        Me.ctlReferLevel17.TabIndex = 17
        Me.ctlReferLevel17.TitleText = "グループ名"
        '
        'ctlReferLevel16
        '
        Me.ctlReferLevel16.HelpText = "参照許可のグループ名と参照レベルを設定します。"
        Me.ctlReferLevel16.LevelText = "レベル"
        Me.ctlReferLevel16.Location = New System.Drawing.Point(632, 120)
        Me.ctlReferLevel16.Name = "ctlReferLevel16"
        Me.ctlReferLevel16.Size = New System.Drawing.Size(204, 96)
        Me.ctlReferLevel16.TabIndex = 16
        Me.ctlReferLevel16.TitleText = "グループ名"
        '
        'ctlReferLevel15
        '
        Me.ctlReferLevel15.HelpText = "参照許可のグループ名と参照レベルを設定します。"
        Me.ctlReferLevel15.LevelText = "レベル"
        Me.ctlReferLevel15.Location = New System.Drawing.Point(632, 20)
        Me.ctlReferLevel15.Name = "ctlReferLevel15"
        Me.ctlReferLevel15.Size = New System.Drawing.Size(204, 96)
        Me.ctlReferLevel15.TabIndex = 15
        Me.ctlReferLevel15.TitleText = "グループ名"
        '
        'ctlReferLevel14
        '
        Me.ctlReferLevel14.HelpText = "参照許可のグループ名と参照レベルを設定します。"
        Me.ctlReferLevel14.LevelText = "レベル"
        Me.ctlReferLevel14.Location = New System.Drawing.Point(424, 420)
        Me.ctlReferLevel14.Name = "ctlReferLevel14"
        Me.ctlReferLevel14.Size = New System.Drawing.Size(204, 96)
        Me.ctlReferLevel14.TabIndex = 14
        Me.ctlReferLevel14.TitleText = "グループ名"
        '
        'ctlReferLevel13
        '
        Me.ctlReferLevel13.HelpText = "参照許可のグループ名と参照レベルを設定します。"
        Me.ctlReferLevel13.LevelText = "レベル"
        Me.ctlReferLevel13.Location = New System.Drawing.Point(424, 320)
        Me.ctlReferLevel13.Name = "ctlReferLevel13"
        Me.ctlReferLevel13.Size = New System.Drawing.Size(204, 96)
        Me.ctlReferLevel13.TabIndex = 13
        Me.ctlReferLevel13.TitleText = "グループ名"
        '
        'ctlReferLevel12
        '
        Me.ctlReferLevel12.HelpText = "参照許可のグループ名と参照レベルを設定します。"
        Me.ctlReferLevel12.LevelText = "レベル"
        Me.ctlReferLevel12.Location = New System.Drawing.Point(424, 220)
        Me.ctlReferLevel12.Name = "ctlReferLevel12"
        Me.ctlReferLevel12.Size = New System.Drawing.Size(204, 96)
        Me.ctlReferLevel12.TabIndex = 12
        Me.ctlReferLevel12.TitleText = "グループ名"
        '
        'ctlReferLevel11
        '
        Me.ctlReferLevel11.HelpText = "参照許可のグループ名と参照レベルを設定します。"
        Me.ctlReferLevel11.LevelText = "レベル"
        Me.ctlReferLevel11.Location = New System.Drawing.Point(424, 120)
        Me.ctlReferLevel11.Name = "ctlReferLevel11"
        Me.ctlReferLevel11.Size = New System.Drawing.Size(204, 96)
        Me.ctlReferLevel11.TabIndex = 11
        Me.ctlReferLevel11.TitleText = "グループ名"
        '
        'ctlReferLevel10
        '
        Me.ctlReferLevel10.HelpText = "参照許可のグループ名と参照レベルを設定します。"
        Me.ctlReferLevel10.LevelText = "レベル"
        Me.ctlReferLevel10.Location = New System.Drawing.Point(424, 20)
        Me.ctlReferLevel10.Name = "ctlReferLevel10"
        Me.ctlReferLevel10.Size = New System.Drawing.Size(204, 96)
        Me.ctlReferLevel10.TabIndex = 10
        Me.ctlReferLevel10.TitleText = "グループ名"
        '
        'ctlReferLevel09
        '
        Me.ctlReferLevel09.HelpText = "参照許可のグループ名と参照レベルを設定します。"
        Me.ctlReferLevel09.LevelText = "レベル"
        Me.ctlReferLevel09.Location = New System.Drawing.Point(216, 420)
        Me.ctlReferLevel09.Name = "ctlReferLevel09"
        Me.ctlReferLevel09.Size = New System.Drawing.Size(204, 96)
        Me.ctlReferLevel09.TabIndex = 9
        Me.ctlReferLevel09.TitleText = "グループ名"
        '
        'ctlReferLevel08
        '
        Me.ctlReferLevel08.HelpText = "参照許可のグループ名と参照レベルを設定します。"
        Me.ctlReferLevel08.LevelText = "レベル"
        Me.ctlReferLevel08.Location = New System.Drawing.Point(216, 320)
        Me.ctlReferLevel08.Name = "ctlReferLevel08"
        Me.ctlReferLevel08.Size = New System.Drawing.Size(204, 96)
        Me.ctlReferLevel08.TabIndex = 8
        Me.ctlReferLevel08.TitleText = "グループ名"
        '
        'ctlReferLevel07
        '
        Me.ctlReferLevel07.HelpText = "参照許可のグループ名と参照レベルを設定します。"
        Me.ctlReferLevel07.LevelText = "レベル"
        Me.ctlReferLevel07.Location = New System.Drawing.Point(216, 220)
        Me.ctlReferLevel07.Name = "ctlReferLevel07"
        Me.ctlReferLevel07.Size = New System.Drawing.Size(204, 96)
        Me.ctlReferLevel07.TabIndex = 7
        Me.ctlReferLevel07.TitleText = "グループ名"
        '
        'ctlReferLevel06
        '
        Me.ctlReferLevel06.HelpText = "参照許可のグループ名と参照レベルを設定します。"
        Me.ctlReferLevel06.LevelText = "レベル"
        Me.ctlReferLevel06.Location = New System.Drawing.Point(216, 120)
        Me.ctlReferLevel06.Name = "ctlReferLevel06"
        Me.ctlReferLevel06.Size = New System.Drawing.Size(204, 96)
        Me.ctlReferLevel06.TabIndex = 6
        Me.ctlReferLevel06.TitleText = "グループ名"
        '
        'ctlReferLevel05
        '
        Me.ctlReferLevel05.HelpText = "参照許可のグループ名と参照レベルを設定します。"
        Me.ctlReferLevel05.LevelText = "レベル"
        Me.ctlReferLevel05.Location = New System.Drawing.Point(216, 20)
        Me.ctlReferLevel05.Name = "ctlReferLevel05"
        Me.ctlReferLevel05.Size = New System.Drawing.Size(204, 96)
        Me.ctlReferLevel05.TabIndex = 5
        Me.ctlReferLevel05.TitleText = "グループ名"
        '
        'ctlReferLevel04
        '
        Me.ctlReferLevel04.HelpText = "参照許可のグループ名と参照レベルを設定します。"
        Me.ctlReferLevel04.LevelText = "レベル"
        Me.ctlReferLevel04.Location = New System.Drawing.Point(8, 420)
        Me.ctlReferLevel04.Name = "ctlReferLevel04"
        Me.ctlReferLevel04.Size = New System.Drawing.Size(204, 96)
        Me.ctlReferLevel04.TabIndex = 4
        Me.ctlReferLevel04.TitleText = "グループ名"
        '
        'ctlReferLevel03
        '
        Me.ctlReferLevel03.HelpText = "参照許可のグループ名と参照レベルを設定します。"
        Me.ctlReferLevel03.LevelText = "レベル"
        Me.ctlReferLevel03.Location = New System.Drawing.Point(8, 320)
        Me.ctlReferLevel03.Name = "ctlReferLevel03"
        Me.ctlReferLevel03.Size = New System.Drawing.Size(204, 96)
        Me.ctlReferLevel03.TabIndex = 3
        Me.ctlReferLevel03.TitleText = "グループ名"
        '
        'ctlReferLevel02
        '
        Me.ctlReferLevel02.HelpText = "参照許可のグループ名と参照レベルを設定します。"
        Me.ctlReferLevel02.LevelText = "レベル"
        Me.ctlReferLevel02.Location = New System.Drawing.Point(8, 220)
        Me.ctlReferLevel02.Name = "ctlReferLevel02"
        Me.ctlReferLevel02.Size = New System.Drawing.Size(204, 96)
        Me.ctlReferLevel02.TabIndex = 2
        Me.ctlReferLevel02.TitleText = "グループ名"
        '
        'ctlReferLevel01
        '
        Me.ctlReferLevel01.HelpText = "参照許可のグループ名と参照レベルを設定します。"
        Me.ctlReferLevel01.LevelText = "レベル"
        Me.ctlReferLevel01.Location = New System.Drawing.Point(8, 120)
        Me.ctlReferLevel01.Name = "ctlReferLevel01"
        Me.ctlReferLevel01.Size = New System.Drawing.Size(204, 96)
        Me.ctlReferLevel01.TabIndex = 1
        Me.ctlReferLevel01.TitleText = "グループ名"
        '
        'ctlReferLevel20
        '
        Me.ctlReferLevel20.HelpText = "参照許可のグループ名と参照レベルを設定します。"
        Me.ctlReferLevel20.LevelText = "レベル"
        Me.ctlReferLevel20.Location = New System.Drawing.Point(8, 20)
        Me.ctlReferLevel20.Name = "ctlReferLevel20"
        Me.ctlReferLevel20.Size = New System.Drawing.Size(204, 96)
        Me.ctlReferLevel20.TabIndex = 0
        Me.ctlReferLevel20.TitleText = "グループ名"
        '
        'lblDetail
        '
        Me.lblDetail.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblDetail.Location = New System.Drawing.Point(0, 0)
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.Size = New System.Drawing.Size(1000, 20)
        Me.lblDetail.TabIndex = 5
        Me.lblDetail.Text = "設定"
        Me.lblDetail.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Splitter1
        '
        Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Splitter1.Location = New System.Drawing.Point(12, 220)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(1000, 4)
        Me.Splitter1.TabIndex = 13
        Me.Splitter1.TabStop = False
        '
        'lstSetting
        '
        Me.lstSetting.Dock = System.Windows.Forms.DockStyle.Top
        Me.lstSetting.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstSetting.Location = New System.Drawing.Point(12, 52)
        Me.lstSetting.Name = "lstSetting"
        Me.lstSetting.Size = New System.Drawing.Size(1000, 168)
        Me.lstSetting.TabIndex = 12
        '
        'pnlRight
        '
        Me.pnlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlRight.Location = New System.Drawing.Point(1012, 32)
        Me.pnlRight.Name = "pnlRight"
        Me.pnlRight.Size = New System.Drawing.Size(12, 736)
        Me.pnlRight.TabIndex = 10
        '
        'lblTitle_Acs
        '
        Me.lblTitle_Acs.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitle_Acs.Location = New System.Drawing.Point(12, 32)
        Me.lblTitle_Acs.Name = "lblTitle_Acs"
        Me.lblTitle_Acs.Size = New System.Drawing.Size(1000, 20)
        Me.lblTitle_Acs.TabIndex = 11
        Me.lblTitle_Acs.Text = "設定リスト"
        Me.lblTitle_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MfpReferLevelSetting
        '
        Me.Controls.Add(Me.pnlDetail)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.lstSetting)
        Me.Controls.Add(Me.lblTitle_Acs)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.pnlRight)
        Me.Controls.Add(Me.pnlMode)
        Me.Name = "MfpReferLevelSetting"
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
    Friend WithEvents ctlReferLevel01 As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminReferGroup
    Friend WithEvents ctlReferLevel03 As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminReferGroup
    Friend WithEvents ctlReferLevel02 As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminReferGroup
    Friend WithEvents ctlReferLevel04 As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminReferGroup
    Friend WithEvents ctlReferLevel09 As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminReferGroup
    Friend WithEvents ctlReferLevel08 As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminReferGroup
    Friend WithEvents ctlReferLevel07 As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminReferGroup
    Friend WithEvents ctlReferLevel06 As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminReferGroup
    Friend WithEvents ctlReferLevel05 As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminReferGroup
    Friend WithEvents ctlReferLevel19 As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminReferGroup
    Friend WithEvents ctlReferLevel18 As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminReferGroup
    Friend WithEvents ctlReferLevel17 As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminReferGroup
    Friend WithEvents ctlReferLevel16 As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminReferGroup
    Friend WithEvents ctlReferLevel15 As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminReferGroup
    Friend WithEvents ctlReferLevel14 As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminReferGroup
    Friend WithEvents ctlReferLevel13 As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminReferGroup
    Friend WithEvents ctlReferLevel12 As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminReferGroup
    Friend WithEvents ctlReferLevel11 As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminReferGroup
    Friend WithEvents ctlReferLevel10 As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminReferGroup
    Friend WithEvents ctlReferLevel20 As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminReferGroup
End Class
End Namespace
