Namespace GUI.Setting.Address.UserControl
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCtlDetailRadioCheck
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

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    Friend WithEvents lblDetail As System.Windows.Forms.TextBox
    Friend WithEvents pctInformation As System.Windows.Forms.PictureBox
    Friend WithEvents cmbData As System.Windows.Forms.ComboBox
    Friend WithEvents chkData_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents rdoData2_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoData1_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents grpBackDensity As System.Windows.Forms.GroupBox
    Friend WithEvents grpLevel As System.Windows.Forms.GroupBox
    Friend WithEvents lblTitleName_Acs As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCtlDetailRadioCheck))
        Me.chkData_Acs = New System.Windows.Forms.CheckBox()
        Me.lblDetail = New System.Windows.Forms.TextBox()
        Me.pctInformation = New System.Windows.Forms.PictureBox()
        Me.lblTitleName_Acs = New System.Windows.Forms.Label()
        Me.cmbData = New System.Windows.Forms.ComboBox()
        Me.rdoData2_Acs = New System.Windows.Forms.RadioButton()
        Me.rdoData1_Acs = New System.Windows.Forms.RadioButton()
        Me.grpBackDensity = New System.Windows.Forms.GroupBox()
        Me.grpLevel = New System.Windows.Forms.GroupBox()
        CType(Me.pctInformation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkData_Acs
        '
        Me.chkData_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkData_Acs.Location = New System.Drawing.Point(40, 99)
        Me.chkData_Acs.Name = "chkData_Acs"
        Me.chkData_Acs.Size = New System.Drawing.Size(520, 20)
        Me.chkData_Acs.TabIndex = 1
        Me.chkData_Acs.Text = "CheckBox1"
        Me.chkData_Acs.Visible = False
        '
        'lblDetail
        '
        Me.lblDetail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblDetail.BackColor = System.Drawing.SystemColors.Control
        Me.lblDetail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblDetail.Location = New System.Drawing.Point(40, 177)
        Me.lblDetail.Multiline = True
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.ReadOnly = True
        Me.lblDetail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lblDetail.Size = New System.Drawing.Size(520, 55)
        Me.lblDetail.TabIndex = 7
        '
        'pctInformation
        '
        Me.pctInformation.Image = CType(resources.GetObject("pctInformation.Image"), System.Drawing.Image)
        Me.pctInformation.Location = New System.Drawing.Point(18, 177)
        Me.pctInformation.Name = "pctInformation"
        Me.pctInformation.Size = New System.Drawing.Size(16, 16)
        Me.pctInformation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctInformation.TabIndex = 85
        Me.pctInformation.TabStop = False
        '
        'lblTitleName_Acs
        '
        Me.lblTitleName_Acs.Location = New System.Drawing.Point(16, 12)
        Me.lblTitleName_Acs.Name = "lblTitleName_Acs"
        Me.lblTitleName_Acs.Size = New System.Drawing.Size(544, 20)
        Me.lblTitleName_Acs.TabIndex = 2
        Me.lblTitleName_Acs.Text = "Suppression du fond"
        Me.lblTitleName_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbData
        '
        Me.cmbData.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbData.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbData.Location = New System.Drawing.Point(16, 36)
        Me.cmbData.MaxDropDownItems = 9
        Me.cmbData.Name = "cmbData"
        Me.cmbData.Size = New System.Drawing.Size(544, 20)
        Me.cmbData.TabIndex = 3
        '
        'rdoData2_Acs
        '
        Me.rdoData2_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdoData2_Acs.Location = New System.Drawing.Point(53, 125)
        Me.rdoData2_Acs.Name = "rdoData2_Acs"
        Me.rdoData2_Acs.Size = New System.Drawing.Size(520, 20)
        Me.rdoData2_Acs.TabIndex = 4
        Me.rdoData2_Acs.Text = "左"
        Me.rdoData2_Acs.Visible = False
        '
        'rdoData1_Acs
        '
        Me.rdoData1_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdoData1_Acs.Location = New System.Drawing.Point(53, 151)
        Me.rdoData1_Acs.Name = "rdoData1_Acs"
        Me.rdoData1_Acs.Size = New System.Drawing.Size(520, 20)
        Me.rdoData1_Acs.TabIndex = 0
        Me.rdoData1_Acs.Text = "右"
        Me.rdoData1_Acs.Visible = False
        '
        'grpBackDensity
        '
        Me.grpBackDensity.Location = New System.Drawing.Point(13, 105)
        Me.grpBackDensity.Name = "grpBackDensity"
        Me.grpBackDensity.Size = New System.Drawing.Size(28, 66)
        Me.grpBackDensity.TabIndex = 86
        Me.grpBackDensity.TabStop = False
        Me.grpBackDensity.Text = "下地除去"
        Me.grpBackDensity.Visible = False
        '
        'grpLevel
        '
        Me.grpLevel.Location = New System.Drawing.Point(111, 105)
        Me.grpLevel.Name = "grpLevel"
        Me.grpLevel.Size = New System.Drawing.Size(31, 65)
        Me.grpLevel.TabIndex = 87
        Me.grpLevel.TabStop = False
        Me.grpLevel.Text = "レベル"
        Me.grpLevel.Visible = False
        '
        'UCtlDetailRadioCheck
        '
        Me.Controls.Add(Me.grpBackDensity)
        Me.Controls.Add(Me.cmbData)
        Me.Controls.Add(Me.chkData_Acs)
        Me.Controls.Add(Me.lblDetail)
        Me.Controls.Add(Me.pctInformation)
        Me.Controls.Add(Me.lblTitleName_Acs)
        Me.Controls.Add(Me.grpLevel)
        Me.Controls.Add(Me.rdoData2_Acs)
        Me.Controls.Add(Me.rdoData1_Acs)
        Me.Name = "UCtlDetailRadioCheck"
        Me.Size = New System.Drawing.Size(576, 238)
        CType(Me.pctInformation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
