Namespace GUI.Setting.Address.SpeedDial
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FMultiEdit
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents chkWellUse_Acs As System.Windows.Forms.CheckBox

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer
    Public WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.cmbSearchKey = New System.Windows.Forms.ComboBox
        Me.lblSearchKey_Acs = New System.Windows.Forms.Label
        Me.chkWellUse_Acs = New System.Windows.Forms.CheckBox
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlButtons_No = New System.Windows.Forms.Panel
        Me.lnkHelp = New System.Windows.Forms.LinkLabel
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.grpSearchKey = New System.Windows.Forms.GroupBox
        Me.chkSearchKey_Acs = New System.Windows.Forms.CheckBox
        Me.chkRefer_Acs = New System.Windows.Forms.CheckBox
        Me.grpRefer = New System.Windows.Forms.GroupBox
        Me.cmbReferGroup = New System.Windows.Forms.ComboBox
        Me.cmbReferLevel_Acs = New System.Windows.Forms.ComboBox
        Me.rdoReferGroup_Acs = New System.Windows.Forms.RadioButton
        Me.rdoReferLevel_Acs = New System.Windows.Forms.RadioButton
        Me.pnlButtons_No.SuspendLayout()
        Me.grpSearchKey.SuspendLayout()
        Me.grpRefer.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmbSearchKey
        '
        Me.cmbSearchKey.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSearchKey.Location = New System.Drawing.Point(128, 20)
        Me.cmbSearchKey.Name = "cmbSearchKey"
        Me.cmbSearchKey.Size = New System.Drawing.Size(148, 20)
        Me.cmbSearchKey.TabIndex = 1
        '
        'lblSearchKey_Acs
        '
        Me.lblSearchKey_Acs.Location = New System.Drawing.Point(20, 20)
        Me.lblSearchKey_Acs.Name = "lblSearchKey_Acs"
        Me.lblSearchKey_Acs.Size = New System.Drawing.Size(104, 20)
        Me.lblSearchKey_Acs.TabIndex = 0
        Me.lblSearchKey_Acs.Tag = "20688"
        Me.lblSearchKey_Acs.Text = "検索文字"
        Me.lblSearchKey_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkWellUse_Acs
        '
        Me.chkWellUse_Acs.Location = New System.Drawing.Point(280, 20)
        Me.chkWellUse_Acs.Name = "chkWellUse_Acs"
        Me.chkWellUse_Acs.Size = New System.Drawing.Size(112, 19)
        Me.chkWellUse_Acs.TabIndex = 2
        Me.chkWellUse_Acs.Tag = "20689"
        Me.chkWellUse_Acs.Text = "常用"
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = ""
        '
        'pnlButtons_No
        '
        Me.pnlButtons_No.Controls.Add(Me.lnkHelp)
        Me.pnlButtons_No.Controls.Add(Me.btnCancel)
        Me.pnlButtons_No.Controls.Add(Me.btnOK)
        Me.pnlButtons_No.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlButtons_No.Location = New System.Drawing.Point(0, 291)
        Me.pnlButtons_No.Name = "pnlButtons_No"
        Me.pnlButtons_No.Size = New System.Drawing.Size(474, 44)
        Me.pnlButtons_No.TabIndex = 4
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
        Me.btnCancel.Location = New System.Drawing.Point(357, 12)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(108, 23)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Tag = ""
        Me.btnCancel.Text = "Cancel"
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOK.Location = New System.Drawing.Point(241, 12)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(108, 23)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Tag = ""
        Me.btnOK.Text = "OK"
        '
        'grpSearchKey
        '
        Me.grpSearchKey.Controls.Add(Me.lblSearchKey_Acs)
        Me.grpSearchKey.Controls.Add(Me.chkWellUse_Acs)
        Me.grpSearchKey.Controls.Add(Me.cmbSearchKey)
        Me.grpSearchKey.Location = New System.Drawing.Point(16, 40)
        Me.grpSearchKey.Name = "grpSearchKey"
        Me.grpSearchKey.Size = New System.Drawing.Size(440, 52)
        Me.grpSearchKey.TabIndex = 1
        Me.grpSearchKey.TabStop = False
        '
        'chkSearchKey_Acs
        '
        Me.chkSearchKey_Acs.Location = New System.Drawing.Point(16, 16)
        Me.chkSearchKey_Acs.Name = "chkSearchKey_Acs"
        Me.chkSearchKey_Acs.Size = New System.Drawing.Size(440, 20)
        Me.chkSearchKey_Acs.TabIndex = 0
        Me.chkSearchKey_Acs.Text = "検索文字列を編集する"
        '
        'chkRefer_Acs
        '
        Me.chkRefer_Acs.Location = New System.Drawing.Point(16, 136)
        Me.chkRefer_Acs.Name = "chkRefer_Acs"
        Me.chkRefer_Acs.Size = New System.Drawing.Size(440, 20)
        Me.chkRefer_Acs.TabIndex = 2
        Me.chkRefer_Acs.Text = "参照許可を編集する"
        Me.chkRefer_Acs.Visible = False
        '
        'grpRefer
        '
        Me.grpRefer.Controls.Add(Me.cmbReferGroup)
        Me.grpRefer.Controls.Add(Me.cmbReferLevel_Acs)
        Me.grpRefer.Controls.Add(Me.rdoReferGroup_Acs)
        Me.grpRefer.Controls.Add(Me.rdoReferLevel_Acs)
        Me.grpRefer.Location = New System.Drawing.Point(16, 160)
        Me.grpRefer.Name = "grpRefer"
        Me.grpRefer.Size = New System.Drawing.Size(440, 120)
        Me.grpRefer.TabIndex = 3
        Me.grpRefer.TabStop = False
        Me.grpRefer.Visible = False
        '
        'cmbReferGroup
        '
        Me.cmbReferGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbReferGroup.Location = New System.Drawing.Point(164, 80)
        Me.cmbReferGroup.Name = "cmbReferGroup"
        Me.cmbReferGroup.Size = New System.Drawing.Size(212, 20)
        Me.cmbReferGroup.TabIndex = 3
        '
        'cmbReferLevel_Acs
        '
        Me.cmbReferLevel_Acs.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbReferLevel_Acs.Items.AddRange(New Object() {""})
        Me.cmbReferLevel_Acs.Location = New System.Drawing.Point(164, 32)
        Me.cmbReferLevel_Acs.Name = "cmbReferLevel_Acs"
        Me.cmbReferLevel_Acs.Size = New System.Drawing.Size(132, 20)
        Me.cmbReferLevel_Acs.TabIndex = 2
        '
        'rdoReferGroup_Acs
        '
        Me.rdoReferGroup_Acs.Location = New System.Drawing.Point(20, 72)
        Me.rdoReferGroup_Acs.Name = "rdoReferGroup_Acs"
        Me.rdoReferGroup_Acs.Size = New System.Drawing.Size(144, 40)
        Me.rdoReferGroup_Acs.TabIndex = 1
        Me.rdoReferGroup_Acs.Text = "参照許可グループ"
        '
        'rdoReferLevel_Acs
        '
        Me.rdoReferLevel_Acs.Location = New System.Drawing.Point(20, 24)
        Me.rdoReferLevel_Acs.Name = "rdoReferLevel_Acs"
        Me.rdoReferLevel_Acs.Size = New System.Drawing.Size(144, 40)
        Me.rdoReferLevel_Acs.TabIndex = 0
        Me.rdoReferLevel_Acs.Text = "参照許可レベル"
        '
        'FMultiEdit
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(474, 335)
        Me.Controls.Add(Me.grpRefer)
        Me.Controls.Add(Me.chkRefer_Acs)
        Me.Controls.Add(Me.chkSearchKey_Acs)
        Me.Controls.Add(Me.grpSearchKey)
        Me.Controls.Add(Me.pnlButtons_No)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.HelpProvider1.SetHelpKeyword(Me, "/data/ABU2_addressEdit.html")
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FMultiEdit"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "FMultiEdit"
        Me.pnlButtons_No.ResumeLayout(False)
        Me.grpSearchKey.ResumeLayout(False)
        Me.grpRefer.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents pnlButtons_No As System.Windows.Forms.Panel
    Friend WithEvents lnkHelp As System.Windows.Forms.LinkLabel
    Protected WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents cmbSearchKey As System.Windows.Forms.ComboBox
    Friend WithEvents lblSearchKey_Acs As System.Windows.Forms.Label
    Friend WithEvents grpSearchKey As System.Windows.Forms.GroupBox
    Friend WithEvents chkSearchKey_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents chkRefer_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents grpRefer As System.Windows.Forms.GroupBox
    Friend WithEvents rdoReferLevel_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoReferGroup_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents cmbReferLevel_Acs As System.Windows.Forms.ComboBox
    Friend WithEvents cmbReferGroup As System.Windows.Forms.ComboBox
End Class
End Namespace
