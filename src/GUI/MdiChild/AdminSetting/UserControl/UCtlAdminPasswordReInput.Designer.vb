Namespace GUI.MdiChild.AdminSetting.UserControl
Partial Class UCtlAdminPasswordReInput
    Inherits System.Windows.Forms.UserControl

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub

    'UserControl は、コンポーネント一覧に後処理を実行するために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Friend WithEvents lblDetail As System.Windows.Forms.TextBox
    Friend WithEvents pctInformation As System.Windows.Forms.PictureBox
    Friend WithEvents lblTitleName_Acs As System.Windows.Forms.Label
    Friend WithEvents chkData_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents txtOldPassword As GUI.UserComponent.PsaInputText
    Friend WithEvents lblOldPassword_Acs As System.Windows.Forms.Label
    Friend WithEvents txtRePassword As GUI.UserComponent.PsaInputText
    Friend WithEvents lblRePassword_Acs As System.Windows.Forms.Label
    Friend WithEvents txtItem As GUI.UserComponent.PsaInputText

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCtlAdminPasswordReInput))
        Me.lblDetail = New System.Windows.Forms.TextBox()
        Me.pctInformation = New System.Windows.Forms.PictureBox()
        Me.lblTitleName_Acs = New System.Windows.Forms.Label()
        Me.chkData_Acs = New System.Windows.Forms.CheckBox()
        Me.txtItem = New GUI.UserComponent.PsaInputText()
        Me.txtOldPassword = New GUI.UserComponent.PsaInputText()
        Me.lblOldPassword_Acs = New System.Windows.Forms.Label()
        Me.txtRePassword = New GUI.UserComponent.PsaInputText()
        Me.lblRePassword_Acs = New System.Windows.Forms.Label()
        CType(Me.pctInformation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblDetail
        '
        Me.lblDetail.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDetail.BackColor = System.Drawing.SystemColors.Control
        Me.lblDetail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblDetail.Location = New System.Drawing.Point(40, 156)
        Me.lblDetail.Multiline = True
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.ReadOnly = True
        Me.lblDetail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lblDetail.Size = New System.Drawing.Size(520, 50)
        Me.lblDetail.TabIndex = 3
        '
        'pctInformation
        '
        Me.pctInformation.Image = CType(resources.GetObject("pctInformation.Image"), System.Drawing.Image)
        Me.pctInformation.Location = New System.Drawing.Point(16, 156)
        Me.pctInformation.Name = "pctInformation"
        Me.pctInformation.Size = New System.Drawing.Size(16, 16)
        Me.pctInformation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctInformation.TabIndex = 80
        Me.pctInformation.TabStop = False
        '
        'lblTitleName_Acs
        '
        Me.lblTitleName_Acs.Location = New System.Drawing.Point(40, 75)
        Me.lblTitleName_Acs.Name = "lblTitleName_Acs"
        Me.lblTitleName_Acs.Size = New System.Drawing.Size(148, 26)
        Me.lblTitleName_Acs.TabIndex = 1
        Me.lblTitleName_Acs.Text = "Port Number (ASCII Mode)***********"
        '
        'chkData_Acs
        '
        Me.chkData_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkData_Acs.Location = New System.Drawing.Point(16, 8)
        Me.chkData_Acs.Name = "chkData_Acs"
        Me.chkData_Acs.Size = New System.Drawing.Size(544, 20)
        Me.chkData_Acs.TabIndex = 0
        Me.chkData_Acs.Text = "CheckBox1"
        '
        'txtItem
        '
        Me.txtItem.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtItem.Location = New System.Drawing.Point(192, 71)
        Me.txtItem.MaxLength = 32767
        Me.txtItem.Name = "txtItem"
        Me.txtItem.PasswordChar = ChrW(0)
        Me.txtItem.Size = New System.Drawing.Size(368, 20)
        Me.txtItem.SupplementText = "Label1"
        Me.txtItem.TabIndex = 2
        Me.txtItem.TextReadOnly = False
        '
        'txtOldPassword
        '
        Me.txtOldPassword.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOldPassword.Location = New System.Drawing.Point(192, 32)
        Me.txtOldPassword.MaxLength = 32767
        Me.txtOldPassword.Name = "txtOldPassword"
        Me.txtOldPassword.PasswordChar = ChrW(0)
        Me.txtOldPassword.Size = New System.Drawing.Size(368, 20)
        Me.txtOldPassword.SupplementText = "Label1"
        Me.txtOldPassword.TabIndex = 82
        Me.txtOldPassword.TextReadOnly = False
        '
        'lblOldPassword_Acs
        '
        Me.lblOldPassword_Acs.Location = New System.Drawing.Point(40, 36)
        Me.lblOldPassword_Acs.Name = "lblOldPassword_Acs"
        Me.lblOldPassword_Acs.Size = New System.Drawing.Size(148, 26)
        Me.lblOldPassword_Acs.TabIndex = 81
        Me.lblOldPassword_Acs.Text = "Port Number (ASCII Mode)***********"
        '
        'txtRePassword
        '
        Me.txtRePassword.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRePassword.Location = New System.Drawing.Point(192, 109)
        Me.txtRePassword.MaxLength = 32767
        Me.txtRePassword.Name = "txtRePassword"
        Me.txtRePassword.PasswordChar = ChrW(0)
        Me.txtRePassword.Size = New System.Drawing.Size(368, 20)
        Me.txtRePassword.SupplementText = "Label1"
        Me.txtRePassword.TabIndex = 84
        Me.txtRePassword.TextReadOnly = False
        '
        'lblRePassword_Acs
        '
        Me.lblRePassword_Acs.Location = New System.Drawing.Point(40, 113)
        Me.lblRePassword_Acs.Name = "lblRePassword_Acs"
        Me.lblRePassword_Acs.Size = New System.Drawing.Size(148, 26)
        Me.lblRePassword_Acs.TabIndex = 83
        Me.lblRePassword_Acs.Text = "Port Number (ASCII Mode)***********"
        '
        'UCtlAdminPasswordReInput
        '
        Me.Controls.Add(Me.txtRePassword)
        Me.Controls.Add(Me.lblRePassword_Acs)
        Me.Controls.Add(Me.txtOldPassword)
        Me.Controls.Add(Me.lblOldPassword_Acs)
        Me.Controls.Add(Me.txtItem)
        Me.Controls.Add(Me.chkData_Acs)
        Me.Controls.Add(Me.lblDetail)
        Me.Controls.Add(Me.pctInformation)
        Me.Controls.Add(Me.lblTitleName_Acs)
        Me.Name = "UCtlAdminPasswordReInput"
        Me.Size = New System.Drawing.Size(576, 220)
        CType(Me.pctInformation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
End Namespace
