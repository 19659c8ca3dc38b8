Namespace GUI.Setting.Address.ProgramKey
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FSelectMode
    Inherits System.Windows.Forms.Form

    'Form はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents grpSendGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ctlSendGroup As GUI.Setting.Address.UserControl.UCtlSelectSendGroup
    Friend WithEvents grpSendMode As System.Windows.Forms.GroupBox
    Friend WithEvents cmbSendMode As System.Windows.Forms.ComboBox
    Friend WithEvents lnkHelp As System.Windows.Forms.LinkLabel
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.grpSendGroup = New System.Windows.Forms.GroupBox
        Me.ctlSendGroup = New GUI.Setting.Address.UserControl.UCtlSelectSendGroup
        Me.grpSendMode = New System.Windows.Forms.GroupBox
        Me.cmbSendMode = New System.Windows.Forms.ComboBox
        Me.lnkHelp = New System.Windows.Forms.LinkLabel
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.grpSendGroup.SuspendLayout()
        Me.grpSendMode.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpSendGroup
        '
        Me.grpSendGroup.Controls.Add(Me.ctlSendGroup)
        Me.grpSendGroup.Location = New System.Drawing.Point(12, 8)
        Me.grpSendGroup.Name = "grpSendGroup"
        Me.grpSendGroup.Size = New System.Drawing.Size(376, 64)
        Me.grpSendGroup.Text = "送信グループ"
        Me.grpSendGroup.TabIndex = 0
        '
        'ctlSendGroup
        '
        Me.ctlSendGroup.Location = New System.Drawing.Point(8, 16)
        Me.ctlSendGroup.Name = "ctlSendGroup"
        Me.ctlSendGroup.Size = New System.Drawing.Size(360, 40)
        Me.ctlSendGroup.TabIndex = 1
        '
        'grpSendMode
        '
        Me.grpSendMode.Controls.Add(Me.cmbSendMode)
        Me.grpSendMode.Location = New System.Drawing.Point(12, 80)
        Me.grpSendMode.Name = "grpSendMode"
        Me.grpSendMode.Size = New System.Drawing.Size(376, 64)
        Me.grpSendMode.Text = "送信モード"
        Me.grpSendMode.TabIndex = 2
        '
        'cmbSendMode
        '
        Me.cmbSendMode.Location = New System.Drawing.Point(16, 24)
        Me.cmbSendMode.Name = "cmbSendMode"
        Me.cmbSendMode.Size = New System.Drawing.Size(344, 20)
        Me.cmbSendMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSendMode.TabIndex = 3
        '
        'lnkHelp
        '
        Me.lnkHelp.Location = New System.Drawing.Point(12, 204)
        Me.lnkHelp.Name = "lnkHelp"
        Me.lnkHelp.Size = New System.Drawing.Size(80, 16)
        Me.lnkHelp.Text = "ヘルプ"
        Me.lnkHelp.TabIndex = 4
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(220, 200)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 24)
        Me.btnOK.Text = "OK"
        Me.btnOK.TabIndex = 5
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(308, 200)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 24)
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.TabIndex = 6
        '
        'FSelectMode
        '
        Me.Controls.Add(Me.grpSendGroup)
        Me.Controls.Add(Me.grpSendMode)
        Me.Controls.Add(Me.lnkHelp)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Name = "FSelectMode"
        Me.ClientSize = New System.Drawing.Size(400, 240)
        Me.grpSendGroup.ResumeLayout(False)
        Me.grpSendMode.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
