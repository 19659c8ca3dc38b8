Namespace GUI.Setting.Address.UserControl
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCtlDetailSize
    Inherits System.Windows.Forms.UserControl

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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCtlDetailSize))
        Me.pnlHeader = New System.Windows.Forms.Panel
        Me.rdoAuto_Acs = New System.Windows.Forms.RadioButton
        Me.rdoCustom_Acs = New System.Windows.Forms.RadioButton
        Me.rdoStandard_Acs = New System.Windows.Forms.RadioButton
        Me.pnlStandard = New System.Windows.Forms.Panel
        Me.lblDetailStandard = New System.Windows.Forms.TextBox
        Me.pctInformation = New System.Windows.Forms.PictureBox
        Me.grpOrientation = New System.Windows.Forms.GroupBox
        Me.rdoLef_Acs = New System.Windows.Forms.RadioButton
        Me.rdoSef_Acs = New System.Windows.Forms.RadioButton
        Me.lstSize = New System.Windows.Forms.ListBox
        Me.pnlCustom = New System.Windows.Forms.Panel
        Me.lblDetailCustom = New System.Windows.Forms.TextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.pnlCustomSize = New System.Windows.Forms.Panel
        Me.lblYDetail = New System.Windows.Forms.Label
        Me.lblXDetail = New System.Windows.Forms.Label
        Me.ctlYSize = New UCtlSizeSetting
        Me.ctlXSize = New UCtlSizeSetting
        Me.lblYFloat_Acs = New System.Windows.Forms.Label
        Me.lblXFloat_Acs = New System.Windows.Forms.Label
        Me.pnlHeader.SuspendLayout()
        Me.pnlStandard.SuspendLayout()
        CType(Me.pctInformation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpOrientation.SuspendLayout()
        Me.pnlCustom.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCustomSize.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlHeader
        '
        Me.pnlHeader.Controls.Add(Me.rdoAuto_Acs)
        Me.pnlHeader.Controls.Add(Me.rdoCustom_Acs)
        Me.pnlHeader.Controls.Add(Me.rdoStandard_Acs)
        Me.pnlHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlHeader.Location = New System.Drawing.Point(0, 0)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(576, 30)
        Me.pnlHeader.TabIndex = 0
        '
        'rdoAuto_Acs
        '
        Me.rdoAuto_Acs.Location = New System.Drawing.Point(12, 4)
        Me.rdoAuto_Acs.Name = "rdoAuto_Acs"
        Me.rdoAuto_Acs.Size = New System.Drawing.Size(160, 21)
        Me.rdoAuto_Acs.TabIndex = 0
        Me.rdoAuto_Acs.Text = "自動"
        Me.rdoAuto_Acs.Visible = False
        '
        'rdoCustom_Acs
        '
        Me.rdoCustom_Acs.Location = New System.Drawing.Point(344, 4)
        Me.rdoCustom_Acs.Name = "rdoCustom_Acs"
        Me.rdoCustom_Acs.Size = New System.Drawing.Size(172, 21)
        Me.rdoCustom_Acs.TabIndex = 2
        Me.rdoCustom_Acs.Text = "WWWWWWWW"
        '
        'rdoStandard_Acs
        '
        Me.rdoStandard_Acs.Location = New System.Drawing.Point(180, 4)
        Me.rdoStandard_Acs.Name = "rdoStandard_Acs"
        Me.rdoStandard_Acs.Size = New System.Drawing.Size(160, 21)
        Me.rdoStandard_Acs.TabIndex = 1
        Me.rdoStandard_Acs.Text = "定型"
        '
        'pnlStandard
        '
        Me.pnlStandard.Controls.Add(Me.lblDetailStandard)
        Me.pnlStandard.Controls.Add(Me.pctInformation)
        Me.pnlStandard.Controls.Add(Me.grpOrientation)
        Me.pnlStandard.Controls.Add(Me.lstSize)
        Me.pnlStandard.Location = New System.Drawing.Point(0, 28)
        Me.pnlStandard.Name = "pnlStandard"
        Me.pnlStandard.Size = New System.Drawing.Size(576, 152)
        Me.pnlStandard.TabIndex = 1
        '
        'lblDetailStandard
        '
        Me.lblDetailStandard.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDetailStandard.BackColor = System.Drawing.SystemColors.Control
        Me.lblDetailStandard.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblDetailStandard.Location = New System.Drawing.Point(276, 94)
        Me.lblDetailStandard.Multiline = True
        Me.lblDetailStandard.Name = "lblDetailStandard"
        Me.lblDetailStandard.ReadOnly = True
        Me.lblDetailStandard.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lblDetailStandard.Size = New System.Drawing.Size(288, 48)
        Me.lblDetailStandard.TabIndex = 2
        '
        'pctInformation
        '
        Me.pctInformation.Image = CType(resources.GetObject("pctInformation.Image"), System.Drawing.Image)
        Me.pctInformation.Location = New System.Drawing.Point(252, 90)
        Me.pctInformation.Name = "pctInformation"
        Me.pctInformation.Size = New System.Drawing.Size(16, 16)
        Me.pctInformation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctInformation.TabIndex = 75
        Me.pctInformation.TabStop = False
        '
        'grpOrientation
        '
        Me.grpOrientation.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpOrientation.Controls.Add(Me.rdoLef_Acs)
        Me.grpOrientation.Controls.Add(Me.rdoSef_Acs)
        Me.grpOrientation.Enabled = False
        Me.grpOrientation.Location = New System.Drawing.Point(248, 4)
        Me.grpOrientation.Name = "grpOrientation"
        Me.grpOrientation.Size = New System.Drawing.Size(316, 80)
        Me.grpOrientation.TabIndex = 1
        Me.grpOrientation.TabStop = False
        Me.grpOrientation.Tag = "03066"
        Me.grpOrientation.Text = "Orientation"
        Me.grpOrientation.Visible = False
        '
        'rdoLef_Acs
        '
        Me.rdoLef_Acs.Location = New System.Drawing.Point(12, 46)
        Me.rdoLef_Acs.Name = "rdoLef_Acs"
        Me.rdoLef_Acs.Size = New System.Drawing.Size(292, 26)
        Me.rdoLef_Acs.TabIndex = 1
        Me.rdoLef_Acs.Tag = "29327"
        Me.rdoLef_Acs.Text = "LEF"
        '
        'rdoSef_Acs
        '
        Me.rdoSef_Acs.Checked = True
        Me.rdoSef_Acs.Location = New System.Drawing.Point(12, 20)
        Me.rdoSef_Acs.Name = "rdoSef_Acs"
        Me.rdoSef_Acs.Size = New System.Drawing.Size(292, 26)
        Me.rdoSef_Acs.TabIndex = 0
        Me.rdoSef_Acs.TabStop = True
        Me.rdoSef_Acs.Tag = "29236"
        Me.rdoSef_Acs.Text = "SEF"
        '
        'lstSize
        '
        Me.lstSize.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstSize.ItemHeight = 12
        Me.lstSize.Location = New System.Drawing.Point(12, 8)
        Me.lstSize.Name = "lstSize"
        Me.lstSize.Size = New System.Drawing.Size(224, 136)
        Me.lstSize.TabIndex = 0
        '
        'pnlCustom
        '
        Me.pnlCustom.Controls.Add(Me.lblDetailCustom)
        Me.pnlCustom.Controls.Add(Me.PictureBox1)
        Me.pnlCustom.Controls.Add(Me.pnlCustomSize)
        Me.pnlCustom.Location = New System.Drawing.Point(0, 201)
        Me.pnlCustom.Name = "pnlCustom"
        Me.pnlCustom.Size = New System.Drawing.Size(576, 152)
        Me.pnlCustom.TabIndex = 2
        '
        'lblDetailCustom
        '
        Me.lblDetailCustom.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDetailCustom.BackColor = System.Drawing.SystemColors.Control
        Me.lblDetailCustom.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblDetailCustom.Location = New System.Drawing.Point(40, 92)
        Me.lblDetailCustom.Multiline = True
        Me.lblDetailCustom.Name = "lblDetailCustom"
        Me.lblDetailCustom.ReadOnly = True
        Me.lblDetailCustom.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lblDetailCustom.Size = New System.Drawing.Size(524, 52)
        Me.lblDetailCustom.TabIndex = 2
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(16, 88)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 76
        Me.PictureBox1.TabStop = False
        '
        'pnlCustomSize
        '
        Me.pnlCustomSize.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlCustomSize.Controls.Add(Me.lblYDetail)
        Me.pnlCustomSize.Controls.Add(Me.lblXDetail)
        Me.pnlCustomSize.Controls.Add(Me.ctlYSize)
        Me.pnlCustomSize.Controls.Add(Me.ctlXSize)
        Me.pnlCustomSize.Controls.Add(Me.lblYFloat_Acs)
        Me.pnlCustomSize.Controls.Add(Me.lblXFloat_Acs)
        Me.pnlCustomSize.Location = New System.Drawing.Point(12, 8)
        Me.pnlCustomSize.Name = "pnlCustomSize"
        Me.pnlCustomSize.Size = New System.Drawing.Size(552, 72)
        Me.pnlCustomSize.TabIndex = 0
        '
        'lblYDetail
        '
        Me.lblYDetail.Location = New System.Drawing.Point(260, 40)
        Me.lblYDetail.Name = "lblYDetail"
        Me.lblYDetail.Size = New System.Drawing.Size(284, 20)
        Me.lblYDetail.TabIndex = 2
        Me.lblYDetail.Tag = "02710"
        Me.lblYDetail.Text = "Landscape"
        Me.lblYDetail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblXDetail
        '
        Me.lblXDetail.Location = New System.Drawing.Point(260, 12)
        Me.lblXDetail.Name = "lblXDetail"
        Me.lblXDetail.Size = New System.Drawing.Size(284, 20)
        Me.lblXDetail.TabIndex = 5
        Me.lblXDetail.Tag = "02710"
        Me.lblXDetail.Text = "Landscape"
        Me.lblXDetail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ctlYSize
        '
        Me.ctlYSize.Location = New System.Drawing.Point(132, 40)
        Me.ctlYSize.Name = "ctlYSize"
        Me.ctlYSize.Size = New System.Drawing.Size(124, 20)
        Me.ctlYSize.TabIndex = 1
        Me.ctlYSize.UnitText = "inch"
        '
        'ctlXSize
        '
        Me.ctlXSize.Location = New System.Drawing.Point(132, 12)
        Me.ctlXSize.Name = "ctlXSize"
        Me.ctlXSize.Size = New System.Drawing.Size(124, 20)
        Me.ctlXSize.TabIndex = 4
        Me.ctlXSize.UnitText = "inch"
        '
        'lblYFloat_Acs
        '
        Me.lblYFloat_Acs.Location = New System.Drawing.Point(16, 12)
        Me.lblYFloat_Acs.Name = "lblYFloat_Acs"
        Me.lblYFloat_Acs.Size = New System.Drawing.Size(112, 20)
        Me.lblYFloat_Acs.TabIndex = 0
        Me.lblYFloat_Acs.Tag = "02853"
        Me.lblYFloat_Acs.Text = "Portlait"
        Me.lblYFloat_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblXFloat_Acs
        '
        Me.lblXFloat_Acs.Location = New System.Drawing.Point(16, 40)
        Me.lblXFloat_Acs.Name = "lblXFloat_Acs"
        Me.lblXFloat_Acs.Size = New System.Drawing.Size(112, 20)
        Me.lblXFloat_Acs.TabIndex = 3
        Me.lblXFloat_Acs.Tag = "02710"
        Me.lblXFloat_Acs.Text = "Landscape"
        Me.lblXFloat_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UCtlDetailSize
        '
        Me.Controls.Add(Me.pnlCustom)
        Me.Controls.Add(Me.pnlStandard)
        Me.Controls.Add(Me.pnlHeader)
        Me.Name = "UCtlDetailSize"
        Me.Size = New System.Drawing.Size(576, 356)
        Me.pnlHeader.ResumeLayout(False)
        Me.pnlStandard.ResumeLayout(False)
        Me.pnlStandard.PerformLayout()
        CType(Me.pctInformation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpOrientation.ResumeLayout(False)
        Me.pnlCustom.ResumeLayout(False)
        Me.pnlCustom.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCustomSize.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlHeader As System.Windows.Forms.Panel
    Friend WithEvents pnlStandard As System.Windows.Forms.Panel
    Friend WithEvents lstSize As System.Windows.Forms.ListBox
    Friend WithEvents pnlCustom As System.Windows.Forms.Panel
    Friend WithEvents pctInformation As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblDetailCustom As System.Windows.Forms.TextBox
    Friend WithEvents lblDetailStandard As System.Windows.Forms.TextBox
    Friend WithEvents rdoAuto_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoCustom_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoStandard_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents grpOrientation As System.Windows.Forms.GroupBox
    Friend WithEvents lblYFloat_Acs As System.Windows.Forms.Label
    Friend WithEvents lblXFloat_Acs As System.Windows.Forms.Label
    Friend WithEvents rdoLef_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoSef_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents pnlCustomSize As System.Windows.Forms.Panel
    Friend WithEvents ctlXSize As UCtlSizeSetting
    Friend WithEvents ctlYSize As UCtlSizeSetting
    Friend WithEvents lblXDetail As System.Windows.Forms.Label
    Friend WithEvents lblYDetail As System.Windows.Forms.Label
End Class
End Namespace
