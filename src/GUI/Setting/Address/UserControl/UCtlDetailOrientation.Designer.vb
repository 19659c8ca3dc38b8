Namespace GUI.Setting.Address.UserControl
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCtlDetailOrientation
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

    Friend WithEvents rdoTop_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoLeft_Acs As System.Windows.Forms.RadioButton

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.rdoTop_Acs = New System.Windows.Forms.RadioButton
        Me.rdoLeft_Acs = New System.Windows.Forms.RadioButton
        Me.SuspendLayout()
        '
        'rdoTop_Acs
        '
        Me.rdoTop_Acs.Location = New System.Drawing.Point(16, 12)
        Me.rdoTop_Acs.Name = "rdoTop_Acs"
        Me.rdoTop_Acs.Size = New System.Drawing.Size(160, 20)
        Me.rdoTop_Acs.Text = "上"
        Me.rdoTop_Acs.TabIndex = 0
        '
        'rdoLeft_Acs
        '
        Me.rdoLeft_Acs.Location = New System.Drawing.Point(16, 36)
        Me.rdoLeft_Acs.Name = "rdoLeft_Acs"
        Me.rdoLeft_Acs.Size = New System.Drawing.Size(160, 20)
        Me.rdoLeft_Acs.Text = "左"
        Me.rdoLeft_Acs.TabIndex = 1
        '
        'UCtlDetailOrientation
        '
        Me.Controls.Add(Me.rdoTop_Acs)
        Me.Controls.Add(Me.rdoLeft_Acs)
        Me.Name = "UCtlDetailOrientation"
        Me.Size = New System.Drawing.Size(392, 88)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
