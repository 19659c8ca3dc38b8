Namespace GUI.UserComponent
Partial Class PsaInputNumeric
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
    Friend WithEvents numData1 As UserComponent.PsaNumeric
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.numData1 = New UserComponent.PsaNumeric(Me.components)
        Me.lblSupplement = New System.Windows.Forms.Label
        CType(Me.numData1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'numData1
        '
        Me.numData1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.numData1.Location = New System.Drawing.Point(0, 0)
        Me.numData1.Name = "numData1"
        Me.numData1.Size = New System.Drawing.Size(48, 19)
        Me.numData1.TabIndex = 0
        Me.numData1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblSupplement
        '
        Me.lblSupplement.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblSupplement.Location = New System.Drawing.Point(48, 0)
        Me.lblSupplement.Name = "lblSupplement"
        Me.lblSupplement.Size = New System.Drawing.Size(44, 20)
        Me.lblSupplement.TabIndex = 1
        Me.lblSupplement.Text = "(1/16)"
        Me.lblSupplement.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PsaInputNumeric
        '
        Me.Controls.Add(Me.numData1)
        Me.Controls.Add(Me.lblSupplement)
        Me.Name = "PsaInputNumeric"
        Me.Size = New System.Drawing.Size(92, 20)
        CType(Me.numData1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
