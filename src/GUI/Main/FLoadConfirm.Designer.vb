Namespace GUI.Main
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FLoadConfirm
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.lblTitle = New System.Windows.Forms.Label
        Me.lblGroupLabel = New System.Windows.Forms.Label
        Me.lblGroup = New System.Windows.Forms.Label
        Me.lblRegistnameLabel = New System.Windows.Forms.Label
        Me.lblRegistname = New System.Windows.Forms.Label
        Me.lblMfpAddressLabel = New System.Windows.Forms.Label
        Me.lblMfpAddress = New System.Windows.Forms.Label
        Me.lnkHelp = New System.Windows.Forms.LinkLabel
        Me.btnLoad_Acs = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.Location = New System.Drawing.Point(12, 12)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(368, 36)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "デバイスから設定を読み込みます。"
        '
        'lblGroupLabel
        '
        Me.lblGroupLabel.Location = New System.Drawing.Point(24, 56)
        Me.lblGroupLabel.Name = "lblGroupLabel"
        Me.lblGroupLabel.Size = New System.Drawing.Size(120, 20)
        Me.lblGroupLabel.TabIndex = 1
        Me.lblGroupLabel.Text = "グループ:"
        '
        'lblGroup
        '
        Me.lblGroup.Location = New System.Drawing.Point(150, 56)
        Me.lblGroup.Name = "lblGroup"
        Me.lblGroup.Size = New System.Drawing.Size(230, 20)
        Me.lblGroup.TabIndex = 2
        '
        'lblRegistnameLabel
        '
        Me.lblRegistnameLabel.Location = New System.Drawing.Point(24, 80)
        Me.lblRegistnameLabel.Name = "lblRegistnameLabel"
        Me.lblRegistnameLabel.Size = New System.Drawing.Size(120, 20)
        Me.lblRegistnameLabel.TabIndex = 3
        Me.lblRegistnameLabel.Text = "登録名:"
        '
        'lblRegistname
        '
        Me.lblRegistname.Location = New System.Drawing.Point(150, 80)
        Me.lblRegistname.Name = "lblRegistname"
        Me.lblRegistname.Size = New System.Drawing.Size(230, 20)
        Me.lblRegistname.TabIndex = 4
        '
        'lblMfpAddressLabel
        '
        Me.lblMfpAddressLabel.Location = New System.Drawing.Point(24, 104)
        Me.lblMfpAddressLabel.Name = "lblMfpAddressLabel"
        Me.lblMfpAddressLabel.Size = New System.Drawing.Size(120, 20)
        Me.lblMfpAddressLabel.TabIndex = 5
        Me.lblMfpAddressLabel.Text = "アドレス:"
        '
        'lblMfpAddress
        '
        Me.lblMfpAddress.Location = New System.Drawing.Point(150, 104)
        Me.lblMfpAddress.Name = "lblMfpAddress"
        Me.lblMfpAddress.Size = New System.Drawing.Size(230, 20)
        Me.lblMfpAddress.TabIndex = 6
        '
        'lnkHelp
        '
        Me.lnkHelp.Location = New System.Drawing.Point(12, 176)
        Me.lnkHelp.Name = "lnkHelp"
        Me.lnkHelp.Size = New System.Drawing.Size(100, 16)
        Me.lnkHelp.TabIndex = 9
        Me.lnkHelp.TabStop = True
        Me.lnkHelp.Text = "Help"
        '
        'btnLoad_Acs
        '
        Me.btnLoad_Acs.Location = New System.Drawing.Point(156, 170)
        Me.btnLoad_Acs.Name = "btnLoad_Acs"
        Me.btnLoad_Acs.Size = New System.Drawing.Size(108, 23)
        Me.btnLoad_Acs.TabIndex = 7
        Me.btnLoad_Acs.Text = "読込"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(272, 170)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(108, 23)
        Me.btnCancel.TabIndex = 8
        Me.btnCancel.Text = "キャンセル"
        '
        'FLoadConfirm
        '
        Me.ClientSize = New System.Drawing.Size(392, 206)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.lblGroupLabel)
        Me.Controls.Add(Me.lblGroup)
        Me.Controls.Add(Me.lblRegistnameLabel)
        Me.Controls.Add(Me.lblRegistname)
        Me.Controls.Add(Me.lblMfpAddressLabel)
        Me.Controls.Add(Me.lblMfpAddress)
        Me.Controls.Add(Me.lnkHelp)
        Me.Controls.Add(Me.btnLoad_Acs)
        Me.Controls.Add(Me.btnCancel)
        Me.Name = "FLoadConfirm"
        Me.Text = "データ読込"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblGroupLabel As System.Windows.Forms.Label
    Friend WithEvents lblGroup As System.Windows.Forms.Label
    Friend WithEvents lblRegistnameLabel As System.Windows.Forms.Label
    Friend WithEvents lblRegistname As System.Windows.Forms.Label
    Friend WithEvents lblMfpAddressLabel As System.Windows.Forms.Label
    Friend WithEvents lblMfpAddress As System.Windows.Forms.Label
    Friend WithEvents lnkHelp As System.Windows.Forms.LinkLabel
    Friend WithEvents btnLoad_Acs As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
End Class
End Namespace
