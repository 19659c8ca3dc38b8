Namespace GUI.Setting.Address.UserControl
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCtlDetailColorInfo
    Inherits System.Windows.Forms.UserControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents cmbMonoData As System.Windows.Forms.ComboBox
    Friend WithEvents lblDetail As System.Windows.Forms.TextBox
    Friend WithEvents pctInformation As System.Windows.Forms.PictureBox
    Friend WithEvents lblTitleName_Acs As System.Windows.Forms.Label
    Friend WithEvents cmbColorData As System.Windows.Forms.ComboBox
    Friend WithEvents lblColor_Acs As System.Windows.Forms.Label

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCtlDetailColorInfo))
        Me.cmbMonoData = New System.Windows.Forms.ComboBox
        Me.lblDetail = New System.Windows.Forms.TextBox
        Me.pctInformation = New System.Windows.Forms.PictureBox
        Me.lblTitleName_Acs = New System.Windows.Forms.Label
        Me.cmbColorData = New System.Windows.Forms.ComboBox
        Me.lblColor_Acs = New System.Windows.Forms.Label
        CType(Me.pctInformation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmbMonoData
        '
        Me.cmbMonoData.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbMonoData.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMonoData.Location = New System.Drawing.Point(192, 42)
        Me.cmbMonoData.Name = "cmbMonoData"
        Me.cmbMonoData.Size = New System.Drawing.Size(368, 20)
        Me.cmbMonoData.TabIndex = 87
        '
        'lblDetail
        '
        Me.lblDetail.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDetail.BackColor = System.Drawing.SystemColors.Control
        Me.lblDetail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblDetail.Location = New System.Drawing.Point(40, 85)
        Me.lblDetail.Multiline = True
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.ReadOnly = True
        Me.lblDetail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lblDetail.Size = New System.Drawing.Size(520, 97)
        Me.lblDetail.TabIndex = 88
        '
        'pctInformation
        '
        Me.pctInformation.Image = CType(resources.GetObject("pctInformation.Image"), System.Drawing.Image)
        Me.pctInformation.Location = New System.Drawing.Point(18, 85)
        Me.pctInformation.Name = "pctInformation"
        Me.pctInformation.Size = New System.Drawing.Size(16, 16)
        Me.pctInformation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctInformation.TabIndex = 89
        Me.pctInformation.TabStop = False
        '
        'lblTitleName_Acs
        '
        Me.lblTitleName_Acs.Location = New System.Drawing.Point(16, 42)
        Me.lblTitleName_Acs.Name = "lblTitleName_Acs"
        Me.lblTitleName_Acs.Size = New System.Drawing.Size(172, 20)
        Me.lblTitleName_Acs.TabIndex = 86
        Me.lblTitleName_Acs.Text = "Label1"
        Me.lblTitleName_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbColorData
        '
        Me.cmbColorData.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbColorData.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbColorData.Location = New System.Drawing.Point(192, 16)
        Me.cmbColorData.Name = "cmbColorData"
        Me.cmbColorData.Size = New System.Drawing.Size(368, 20)
        Me.cmbColorData.TabIndex = 91
        '
        'lblColor_Acs
        '
        Me.lblColor_Acs.Location = New System.Drawing.Point(16, 16)
        Me.lblColor_Acs.Name = "lblColor_Acs"
        Me.lblColor_Acs.Size = New System.Drawing.Size(172, 20)
        Me.lblColor_Acs.TabIndex = 90
        Me.lblColor_Acs.Text = "Label1"
        Me.lblColor_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UCtlDetailColorInfo
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.Controls.Add(Me.cmbColorData)
        Me.Controls.Add(Me.lblColor_Acs)
        Me.Controls.Add(Me.cmbMonoData)
        Me.Controls.Add(Me.lblDetail)
        Me.Controls.Add(Me.pctInformation)
        Me.Controls.Add(Me.lblTitleName_Acs)
        Me.Name = "UCtlDetailColorInfo"
        Me.Size = New System.Drawing.Size(576, 190)
        CType(Me.pctInformation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
