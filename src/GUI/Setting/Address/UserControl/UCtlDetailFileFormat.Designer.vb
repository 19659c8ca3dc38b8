Namespace GUI.Setting.Address.UserControl
Partial Class UCtlDetailFileFormat
    Inherits System.Windows.Forms.UserControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblDetail As System.Windows.Forms.TextBox
    Friend WithEvents pctInformation As System.Windows.Forms.PictureBox
    Friend WithEvents cmbData As System.Windows.Forms.ComboBox
    Friend WithEvents rdoAll_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoSingle_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents lblTitleName_Acs As System.Windows.Forms.Label
    Friend WithEvents lblPageUnit_Asc As System.Windows.Forms.Label
    Friend WithEvents txtPageUnit_Asc As GUI.UserComponent.PsaInputText
    Friend WithEvents lblTitleName As System.Windows.Forms.Label
	'注: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。  
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCtlDetailFileFormat))
		Me.lblDetail = New System.Windows.Forms.TextBox
		Me.pctInformation = New System.Windows.Forms.PictureBox
		Me.cmbData = New System.Windows.Forms.ComboBox
		Me.lblTitleName_Acs = New System.Windows.Forms.Label
		Me.rdoAll_Acs = New System.Windows.Forms.RadioButton
		Me.rdoSingle_Acs = New System.Windows.Forms.RadioButton
		Me.lblTitleName = New System.Windows.Forms.Label
		Me.lblPageUnit_Asc = New System.Windows.Forms.Label
		Me.txtPageUnit_Asc = New GUI.UserComponent.PsaInputText
		CType(Me.pctInformation, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'lblDetail
		'
		Me.lblDetail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
					Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
		Me.lblDetail.BackColor = System.Drawing.SystemColors.Control
		Me.lblDetail.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.lblDetail.Location = New System.Drawing.Point(40, 117)
		Me.lblDetail.Multiline = True
		Me.lblDetail.Name = "lblDetail"
		Me.lblDetail.ReadOnly = True
		Me.lblDetail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.lblDetail.Size = New System.Drawing.Size(520, 67)
		Me.lblDetail.TabIndex = 8
		Me.lblDetail.Text = "ファイル形式を選択します。ページフォーマットはファイル形式がPDF,TIFFの時のみ設定可能です。"
		'
		'pctInformation
		'
		Me.pctInformation.Image = CType(resources.GetObject("pctInformation.Image"), System.Drawing.Image)
		Me.pctInformation.Location = New System.Drawing.Point(18, 115)
		Me.pctInformation.Name = "pctInformation"
		Me.pctInformation.Size = New System.Drawing.Size(16, 16)
		Me.pctInformation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.pctInformation.TabIndex = 64
		Me.pctInformation.TabStop = False
		'
		'cmbData
		'
		Me.cmbData.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmbData.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbData.Location = New System.Drawing.Point(192, 12)
		Me.cmbData.Name = "cmbData"
		Me.cmbData.Size = New System.Drawing.Size(368, 20)
		Me.cmbData.TabIndex = 1
		'
		'lblTitleName_Acs
		'
		Me.lblTitleName_Acs.Location = New System.Drawing.Point(16, 12)
		Me.lblTitleName_Acs.Name = "lblTitleName_Acs"
		Me.lblTitleName_Acs.Size = New System.Drawing.Size(172, 20)
		Me.lblTitleName_Acs.TabIndex = 0
		Me.lblTitleName_Acs.Text = "ファイル形式"
		Me.lblTitleName_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'rdoAll_Acs
		'
		Me.rdoAll_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.rdoAll_Acs.Location = New System.Drawing.Point(192, 86)
		Me.rdoAll_Acs.Name = "rdoAll_Acs"
		Me.rdoAll_Acs.Size = New System.Drawing.Size(188, 20)
		Me.rdoAll_Acs.TabIndex = 4
		Me.rdoAll_Acs.Text = "ページ一括"
		'
		'rdoSingle_Acs
		'
		Me.rdoSingle_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.rdoSingle_Acs.Location = New System.Drawing.Point(192, 40)
		Me.rdoSingle_Acs.Name = "rdoSingle_Acs"
		Me.rdoSingle_Acs.Size = New System.Drawing.Size(188, 20)
		Me.rdoSingle_Acs.TabIndex = 3
		Me.rdoSingle_Acs.Text = "ページ単位"
		'
		'lblTitleName
		'
		Me.lblTitleName.Location = New System.Drawing.Point(16, 40)
		Me.lblTitleName.Name = "lblTitleName"
		Me.lblTitleName.Size = New System.Drawing.Size(172, 20)
		Me.lblTitleName.TabIndex = 2
		Me.lblTitleName.Text = "ページフォーマット"
		Me.lblTitleName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lblPageUnit_Asc
		'
		Me.lblPageUnit_Asc.Location = New System.Drawing.Point(208, 63)
		Me.lblPageUnit_Asc.Name = "lblPageUnit_Asc"
		Me.lblPageUnit_Asc.Size = New System.Drawing.Size(172, 20)
		Me.lblPageUnit_Asc.TabIndex = 5
		Me.lblPageUnit_Asc.Text = "分割するページ数"
		Me.lblPageUnit_Asc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblPageUnit_Asc.Visible = False
		'
		'txtPageUnit_Asc
		'
		Me.txtPageUnit_Asc.Location = New System.Drawing.Point(386, 63)
		Me.txtPageUnit_Asc.MaxLength = 32767
		Me.txtPageUnit_Asc.Name = "txtPageUnit_Asc"
		Me.txtPageUnit_Asc.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.txtPageUnit_Asc.Size = New System.Drawing.Size(244, 24)
		Me.txtPageUnit_Asc.SupplementText = "Label1"
		Me.txtPageUnit_Asc.TabIndex = 6
		Me.txtPageUnit_Asc.TextReadOnly = False
		Me.txtPageUnit_Asc.Visible = False
		'
		'UCtlDetailFileFormat
		'
		Me.Controls.Add(Me.txtPageUnit_Asc)
		Me.Controls.Add(Me.lblPageUnit_Asc)
		Me.Controls.Add(Me.lblTitleName)
		Me.Controls.Add(Me.rdoAll_Acs)
		Me.Controls.Add(Me.rdoSingle_Acs)
		Me.Controls.Add(Me.lblDetail)
		Me.Controls.Add(Me.pctInformation)
		Me.Controls.Add(Me.cmbData)
		Me.Controls.Add(Me.lblTitleName_Acs)
		Me.Name = "UCtlDetailFileFormat"
		Me.Size = New System.Drawing.Size(576, 190)
		CType(Me.pctInformation, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub

End Class
End Namespace
