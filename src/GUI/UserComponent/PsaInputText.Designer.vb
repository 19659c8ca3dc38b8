Namespace GUI.UserComponent
Partial Class PsaInputText
    Inherits System.Windows.Forms.UserControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    Friend WithEvents lblSupplement As System.Windows.Forms.Label
    Friend WithEvents txtData As System.Windows.Forms.TextBox
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtData = New System.Windows.Forms.TextBox
        Me.lblSupplement = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'txtData
        '
        Me.txtData.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtData.Location = New System.Drawing.Point(0, 0)
        Me.txtData.Name = "txtData"
        Me.txtData.Size = New System.Drawing.Size(160, 19)
        Me.txtData.TabIndex = 0
        '
        'lblSupplement
        '
        Me.lblSupplement.AutoSize = True
        Me.lblSupplement.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblSupplement.Location = New System.Drawing.Point(160, 0)
        Me.lblSupplement.Name = "lblSupplement"
        Me.lblSupplement.Size = New System.Drawing.Size(0, 12)
        Me.lblSupplement.TabIndex = 1
        Me.lblSupplement.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PsaInputText
        '
        Me.Controls.Add(Me.txtData)
        Me.Controls.Add(Me.lblSupplement)
        Me.Name = "PsaInputText"
        Me.Size = New System.Drawing.Size(160, 20)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
End Namespace
