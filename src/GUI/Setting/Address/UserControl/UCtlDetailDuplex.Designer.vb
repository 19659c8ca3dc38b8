Namespace GUI.Setting.Address.UserControl
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCtlDetailDuplex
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

    Friend WithEvents rdoOneSide_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoBothSide_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoCoverDuplex_Acs As System.Windows.Forms.RadioButton

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.rdoOneSide_Acs = New System.Windows.Forms.RadioButton
        Me.rdoBothSide_Acs = New System.Windows.Forms.RadioButton
        Me.rdoCoverDuplex_Acs = New System.Windows.Forms.RadioButton
        Me.SuspendLayout()
        '
        'rdoOneSide_Acs
        '
        Me.rdoOneSide_Acs.Location = New System.Drawing.Point(16, 12)
        Me.rdoOneSide_Acs.Name = "rdoOneSide_Acs"
        Me.rdoOneSide_Acs.Size = New System.Drawing.Size(240, 20)
        Me.rdoOneSide_Acs.Text = "片面"
        Me.rdoOneSide_Acs.TabIndex = 0
        '
        'rdoBothSide_Acs
        '
        Me.rdoBothSide_Acs.Location = New System.Drawing.Point(16, 36)
        Me.rdoBothSide_Acs.Name = "rdoBothSide_Acs"
        Me.rdoBothSide_Acs.Size = New System.Drawing.Size(240, 20)
        Me.rdoBothSide_Acs.Text = "両面"
        Me.rdoBothSide_Acs.TabIndex = 1
        '
        'rdoCoverDuplex_Acs
        '
        Me.rdoCoverDuplex_Acs.Location = New System.Drawing.Point(16, 60)
        Me.rdoCoverDuplex_Acs.Name = "rdoCoverDuplex_Acs"
        Me.rdoCoverDuplex_Acs.Size = New System.Drawing.Size(240, 20)
        Me.rdoCoverDuplex_Acs.Text = "表紙+両面"
        Me.rdoCoverDuplex_Acs.TabIndex = 2
        '
        'UCtlDetailDuplex
        '
        Me.Controls.Add(Me.rdoOneSide_Acs)
        Me.Controls.Add(Me.rdoBothSide_Acs)
        Me.Controls.Add(Me.rdoCoverDuplex_Acs)
        Me.Name = "UCtlDetailDuplex"
        Me.Size = New System.Drawing.Size(576, 190)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
