Namespace GUI.Setting.Address.UserControl
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FSelectRefer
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

    Friend WithEvents pnlButtons_No As System.Windows.Forms.Panel
    Friend WithEvents lnkHelp As System.Windows.Forms.LinkLabel
    Protected WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents cmbReferGroup As System.Windows.Forms.ComboBox
    Friend WithEvents cmbReferLebel As System.Windows.Forms.ComboBox
    Friend WithEvents rdoGroup_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoLevel_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.cmbReferGroup = New System.Windows.Forms.ComboBox()
        Me.cmbReferLebel = New System.Windows.Forms.ComboBox()
        Me.rdoGroup_Acs = New System.Windows.Forms.RadioButton()
        Me.rdoLevel_Acs = New System.Windows.Forms.RadioButton()
        Me.pnlButtons_No = New System.Windows.Forms.Panel()
        Me.lnkHelp = New System.Windows.Forms.LinkLabel()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.pnlButtons_No.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmbReferGroup
        '
        Me.cmbReferGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbReferGroup.Location = New System.Drawing.Point(156, 72)
        Me.cmbReferGroup.Name = "cmbReferGroup"
        Me.cmbReferGroup.Size = New System.Drawing.Size(216, 20)
        Me.cmbReferGroup.TabIndex = 3
        '
        'cmbReferLebel
        '
        Me.cmbReferLebel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbReferLebel.Location = New System.Drawing.Point(156, 24)
        Me.cmbReferLebel.Name = "cmbReferLebel"
        Me.cmbReferLebel.Size = New System.Drawing.Size(132, 20)
        Me.cmbReferLebel.TabIndex = 2
        '
        'rdoGroup_Acs
        '
        Me.rdoGroup_Acs.Location = New System.Drawing.Point(16, 64)
        Me.rdoGroup_Acs.Name = "rdoGroup_Acs"
        Me.rdoGroup_Acs.Size = New System.Drawing.Size(136, 40)
        Me.rdoGroup_Acs.TabIndex = 1
        Me.rdoGroup_Acs.Text = "Register a Reference Allowed Group"
        '
        'rdoLevel_Acs
        '
        Me.rdoLevel_Acs.Location = New System.Drawing.Point(16, 16)
        Me.rdoLevel_Acs.Name = "rdoLevel_Acs"
        Me.rdoLevel_Acs.Size = New System.Drawing.Size(136, 40)
        Me.rdoLevel_Acs.TabIndex = 0
        Me.rdoLevel_Acs.Text = "参照許可レベル（E）"
        '
        'pnlButtons_No
        '
        Me.pnlButtons_No.Controls.Add(Me.lnkHelp)
        Me.pnlButtons_No.Controls.Add(Me.btnCancel)
        Me.pnlButtons_No.Controls.Add(Me.btnOK)
        Me.pnlButtons_No.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlButtons_No.Location = New System.Drawing.Point(0, 109)
        Me.pnlButtons_No.Name = "pnlButtons_No"
        Me.pnlButtons_No.Size = New System.Drawing.Size(392, 44)
        Me.pnlButtons_No.TabIndex = 13
        '
        'lnkHelp
        '
        Me.lnkHelp.BackColor = System.Drawing.Color.Transparent
        Me.lnkHelp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lnkHelp.Location = New System.Drawing.Point(12, 16)
        Me.lnkHelp.Name = "lnkHelp"
        Me.lnkHelp.Size = New System.Drawing.Size(100, 16)
        Me.lnkHelp.TabIndex = 2
        Me.lnkHelp.TabStop = True
        Me.lnkHelp.Tag = "02611"
        Me.lnkHelp.Text = "Help"
        Me.lnkHelp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(280, 8)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(108, 23)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Tag = ""
        Me.btnCancel.Text = "Cancel"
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
        'FSelectRefer
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(392, 153)
        Me.Controls.Add(Me.cmbReferGroup)
        Me.Controls.Add(Me.cmbReferLebel)
        Me.Controls.Add(Me.rdoGroup_Acs)
        Me.Controls.Add(Me.rdoLevel_Acs)
        Me.Controls.Add(Me.pnlButtons_No)
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Name = "FSelectRefer"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "FSelectRefer"
        Me.pnlButtons_No.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
