Namespace GUI.MdiChild.AdminSetting.UserControl
Partial Class UCtlAdminReferGroup
    Inherits System.Windows.Forms.UserControl

    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtData As UserComponent.PsaInputText
    Friend WithEvents lblDetail As System.Windows.Forms.TextBox
    Friend WithEvents pctInformation As System.Windows.Forms.PictureBox
    Friend WithEvents lblName_Acs As System.Windows.Forms.Label
    Friend WithEvents lblLevel_Acs As System.Windows.Forms.Label
    Friend WithEvents cmbLevel As System.Windows.Forms.ComboBox

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(UCtlAdminReferGroup))
        Me.txtData = New UserComponent.PsaInputText()
        Me.lblDetail = New System.Windows.Forms.TextBox()
        Me.pctInformation = New System.Windows.Forms.PictureBox()
        Me.lblName_Acs = New System.Windows.Forms.Label()
        Me.lblLevel_Acs = New System.Windows.Forms.Label()
        Me.cmbLevel = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'txtData
        '
        Me.txtData.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtData.Location = New System.Drawing.Point(168, 8)
        Me.txtData.MaxLength = 32767
        Me.txtData.Name = "txtData"
        Me.txtData.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtData.Size = New System.Drawing.Size(312, 20)
        Me.txtData.SupplementText = "Label1"
        Me.txtData.TabIndex = 1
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
        Me.lblDetail.Size = New System.Drawing.Size(440, 120)
        Me.lblDetail.TabIndex = 4
        Me.lblDetail.Text = ""
        '
        'pctInformation
        '
        Me.pctInformation.Image = CType(resources.GetObject("pctInformation.Image"), System.Drawing.Image)
        Me.pctInformation.Location = New System.Drawing.Point(16, 72)
        Me.pctInformation.Name = "pctInformation"
        Me.pctInformation.Size = New System.Drawing.Size(16, 16)
        Me.pctInformation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctInformation.TabIndex = 68
        Me.pctInformation.TabStop = False
        '
        'lblName_Acs
        '
        Me.lblName_Acs.Location = New System.Drawing.Point(16, 8)
        Me.lblName_Acs.Name = "lblName_Acs"
        Me.lblName_Acs.Size = New System.Drawing.Size(148, 24)
        Me.lblName_Acs.TabIndex = 0
        Me.lblName_Acs.Text = "Label1"
        Me.lblName_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLevel_Acs
        '
        Me.lblLevel_Acs.Location = New System.Drawing.Point(16, 36)
        Me.lblLevel_Acs.Name = "lblLevel_Acs"
        Me.lblLevel_Acs.Size = New System.Drawing.Size(148, 24)
        Me.lblLevel_Acs.TabIndex = 2
        Me.lblLevel_Acs.Text = "Label1"
        Me.lblLevel_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbLevel
        '
        Me.cmbLevel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbLevel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLevel.Location = New System.Drawing.Point(168, 36)
        Me.cmbLevel.Name = "cmbLevel"
        Me.cmbLevel.Size = New System.Drawing.Size(312, 20)
        Me.cmbLevel.TabIndex = 3
        '
        'UCtlAdminReferGroup
        '
        Me.Controls.Add(Me.cmbLevel)
        Me.Controls.Add(Me.lblLevel_Acs)
        Me.Controls.Add(Me.txtData)
        Me.Controls.Add(Me.lblDetail)
        Me.Controls.Add(Me.pctInformation)
        Me.Controls.Add(Me.lblName_Acs)
        Me.Name = "UCtlAdminReferGroup"
        Me.Size = New System.Drawing.Size(496, 204)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
