Namespace GUI.Setting.Address.UserControl
Partial Class UCtlDetailHeaderFooter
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
    Friend WithEvents btnBrowze As System.Windows.Forms.Button
    Friend WithEvents chkData_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents lblTitleName_Acs As System.Windows.Forms.Label
    Friend WithEvents txtRegestID As System.Windows.Forms.TextBox
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(UCtlDetailHeaderFooter))
        Me.lblDetail = New System.Windows.Forms.TextBox
        Me.pctInformation = New System.Windows.Forms.PictureBox
        Me.btnBrowze = New System.Windows.Forms.Button
        Me.lblTitleName_Acs = New System.Windows.Forms.Label
        Me.txtRegestID = New System.Windows.Forms.TextBox
        Me.chkData_Acs = New System.Windows.Forms.CheckBox
        Me.SuspendLayout()
        '
        'lblDetail
        '
        Me.lblDetail.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDetail.BackColor = System.Drawing.SystemColors.Control
        Me.lblDetail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblDetail.Location = New System.Drawing.Point(40, 72)
        Me.lblDetail.Multiline = True
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.ReadOnly = True
        Me.lblDetail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lblDetail.Size = New System.Drawing.Size(520, 108)
        Me.lblDetail.TabIndex = 81
        Me.lblDetail.Text = ""
        '
        'pctInformation
        '
        Me.pctInformation.Image = CType(resources.GetObject("pctInformation.Image"), System.Drawing.Image)
        Me.pctInformation.Location = New System.Drawing.Point(16, 68)
        Me.pctInformation.Name = "pctInformation"
        Me.pctInformation.Size = New System.Drawing.Size(16, 16)
        Me.pctInformation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctInformation.TabIndex = 82
        Me.pctInformation.TabStop = False
        '
        'btnBrowze
        '
        Me.btnBrowze.Location = New System.Drawing.Point(444, 36)
        Me.btnBrowze.Name = "btnBrowze"
        Me.btnBrowze.Size = New System.Drawing.Size(116, 24)
        Me.btnBrowze.TabIndex = 83
        Me.btnBrowze.Text = "参照"
        '
        'lblTitleName_Acs
        '
        Me.lblTitleName_Acs.Location = New System.Drawing.Point(40, 44)
        Me.lblTitleName_Acs.Name = "lblTitleName_Acs"
        Me.lblTitleName_Acs.Size = New System.Drawing.Size(160, 20)
        Me.lblTitleName_Acs.TabIndex = 84
        Me.lblTitleName_Acs.Text = "&Registrazione nome in corso"
        '
        'txtRegestID
        '
        Me.txtRegestID.Location = New System.Drawing.Point(204, 40)
        Me.txtRegestID.Name = "txtRegestID"
        Me.txtRegestID.ReadOnly = True
        Me.txtRegestID.Size = New System.Drawing.Size(236, 19)
        Me.txtRegestID.TabIndex = 85
        Me.txtRegestID.Text = ""
        '
        'chkData_Acs
        '
        Me.chkData_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkData_Acs.Location = New System.Drawing.Point(16, 12)
        Me.chkData_Acs.Name = "chkData_Acs"
        Me.chkData_Acs.Size = New System.Drawing.Size(544, 20)
        Me.chkData_Acs.TabIndex = 86
        Me.chkData_Acs.Text = "設定する"
        '
        'UCtlDetailHeaderFooter
        '
        Me.Controls.Add(Me.chkData_Acs)
        Me.Controls.Add(Me.txtRegestID)
        Me.Controls.Add(Me.lblTitleName_Acs)
        Me.Controls.Add(Me.btnBrowze)
        Me.Controls.Add(Me.lblDetail)
        Me.Controls.Add(Me.pctInformation)
        Me.Name = "UCtlDetailHeaderFooter"
        Me.Size = New System.Drawing.Size(576, 190)
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
