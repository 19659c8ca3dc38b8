Namespace GUI.MdiChild.AuthSetting.UserControl
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCtlCheckList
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

    Friend WithEvents clbList As System.Windows.Forms.CheckedListBox

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.clbList = New System.Windows.Forms.CheckedListBox
        Me.SuspendLayout()
        '
        'clbList
        '
        Me.clbList.CheckOnClick = True
        Me.clbList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.clbList.Items.AddRange(New Object() {"カラー印字許可", "モノクロ印字許可"})
        Me.clbList.Location = New System.Drawing.Point(0, 0)
        Me.clbList.Name = "clbList"
        Me.clbList.Size = New System.Drawing.Size(150, 144)
        Me.clbList.TabIndex = 1
        '
        'UCtlCheckList
        '
        Me.Controls.Add(Me.clbList)
        Me.Name = "UCtlCheckList"
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
