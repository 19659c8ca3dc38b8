Namespace GUI.Setting.Address.UserControl
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCtlDetailPageCopy
    Inherits System.Windows.Forms.UserControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents chkSetting_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents lblBind_Acs As System.Windows.Forms.Label
    Friend WithEvents cmbBind As System.Windows.Forms.ComboBox
    Friend WithEvents lblDetail As System.Windows.Forms.TextBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.chkSetting_Acs = New System.Windows.Forms.CheckBox
        Me.lblBind_Acs = New System.Windows.Forms.Label
        Me.cmbBind = New System.Windows.Forms.ComboBox
        Me.lblDetail = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'chkSetting_Acs
        '
        Me.chkSetting_Acs.Location = New System.Drawing.Point(16, 12)
        Me.chkSetting_Acs.Name = "chkSetting_Acs"
        Me.chkSetting_Acs.Size = New System.Drawing.Size(240, 20)
        Me.chkSetting_Acs.Text = "CheckBox1"
        Me.chkSetting_Acs.TabIndex = 0
        '
        'lblBind_Acs
        '
        Me.lblBind_Acs.Location = New System.Drawing.Point(16, 40)
        Me.lblBind_Acs.Name = "lblBind_Acs"
        Me.lblBind_Acs.Size = New System.Drawing.Size(100, 20)
        Me.lblBind_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBind_Acs.Text = "とじしろ:"
        Me.lblBind_Acs.TabIndex = 1
        '
        'cmbBind
        '
        Me.cmbBind.Location = New System.Drawing.Point(120, 40)
        Me.cmbBind.Name = "cmbBind"
        Me.cmbBind.Size = New System.Drawing.Size(136, 20)
        Me.cmbBind.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBind.TabIndex = 2
        '
        'lblDetail
        '
        Me.lblDetail.Location = New System.Drawing.Point(16, 68)
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.Size = New System.Drawing.Size(240, 32)
        Me.lblDetail.TabIndex = 3
        '
        'UCtlDetailPageCopy
        '
        Me.Controls.Add(Me.chkSetting_Acs)
        Me.Controls.Add(Me.lblBind_Acs)
        Me.Controls.Add(Me.cmbBind)
        Me.Controls.Add(Me.lblDetail)
        Me.Name = "UCtlDetailPageCopy"
        Me.Size = New System.Drawing.Size(268, 104)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
