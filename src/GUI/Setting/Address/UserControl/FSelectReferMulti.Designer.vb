Namespace GUI.Setting.Address.UserControl
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FSelectReferMulti
    Inherits System.Windows.Forms.Form

    'Form はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Overloads Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents rdoLevel_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents cmbReferLebel As System.Windows.Forms.ComboBox
    Friend WithEvents rdoGroup_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents cmbReferGroup As System.Windows.Forms.ComboBox
    Friend WithEvents lnkHelp As System.Windows.Forms.LinkLabel
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents pnlButtons_No As System.Windows.Forms.Panel
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.pnlButtons_No = New System.Windows.Forms.Panel()
        Me.lnkHelp = New System.Windows.Forms.LinkLabel()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.rdoLevel_Acs = New System.Windows.Forms.RadioButton()
        Me.rdoGroup_Acs = New System.Windows.Forms.RadioButton()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmbReferLebel = New System.Windows.Forms.ComboBox()
        Me.cmbReferGroup = New System.Windows.Forms.ComboBox()
        Me.pnlButtons_No.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlButtons_No
        '
        Me.pnlButtons_No.Controls.Add(Me.lnkHelp)
        Me.pnlButtons_No.Controls.Add(Me.btnOK)
        Me.pnlButtons_No.Controls.Add(Me.btnCancel)
        Me.pnlButtons_No.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlButtons_No.Location = New System.Drawing.Point(0, 109)
        Me.pnlButtons_No.Name = "pnlButtons_No"
        Me.pnlButtons_No.Size = New System.Drawing.Size(392, 44)
        Me.pnlButtons_No.TabIndex = 13
        '
        'lnkHelp
        '
        Me.lnkHelp.Location = New System.Drawing.Point(12, 16)
        Me.lnkHelp.Name = "lnkHelp"
        Me.lnkHelp.Size = New System.Drawing.Size(84, 16)
        Me.lnkHelp.TabIndex = 16
        Me.lnkHelp.TabStop = True
        Me.lnkHelp.Text = "Help"
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOK.Location = New System.Drawing.Point(164, 8)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(108, 23)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Tag = "76187"
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(280, 8)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(108, 23)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "Cancel"
        '
        'rdoLevel_Acs
        '
        Me.rdoLevel_Acs.Location = New System.Drawing.Point(16, 16)
        Me.rdoLevel_Acs.Name = "rdoLevel_Acs"
        Me.rdoLevel_Acs.Size = New System.Drawing.Size(136, 40)
        Me.rdoLevel_Acs.TabIndex = 0
        Me.rdoLevel_Acs.Text = "rdbReferLevel"
        '
        'rdoGroup_Acs
        '
        Me.rdoGroup_Acs.Location = New System.Drawing.Point(16, 64)
        Me.rdoGroup_Acs.Name = "rdoGroup_Acs"
        Me.rdoGroup_Acs.Size = New System.Drawing.Size(136, 40)
        Me.rdoGroup_Acs.TabIndex = 1
        Me.rdoGroup_Acs.Text = "rdoGroup_Acs"
        '
        'cmbReferLebel
        '
        Me.cmbReferLebel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbReferLebel.Location = New System.Drawing.Point(156, 24)
        Me.cmbReferLebel.Name = "cmbReferLebel"
        Me.cmbReferLebel.Size = New System.Drawing.Size(132, 20)
        Me.cmbReferLebel.TabIndex = 2
        '
        'cmbReferGroup
        '
        Me.cmbReferGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbReferGroup.Location = New System.Drawing.Point(156, 72)
        Me.cmbReferGroup.Name = "cmbReferGroup"
        Me.cmbReferGroup.Size = New System.Drawing.Size(216, 20)
        Me.cmbReferGroup.TabIndex = 3
        '
        'FSelectReferMulti
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(392, 153)
        Me.Controls.Add(Me.cmbReferGroup)
        Me.Controls.Add(Me.cmbReferLebel)
        Me.Controls.Add(Me.rdoGroup_Acs)
        Me.Controls.Add(Me.rdoLevel_Acs)
        Me.Controls.Add(Me.pnlButtons_No)
        Me.Name = "FSelectReferMulti"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "FSelectReferMulti"
        Me.pnlButtons_No.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
