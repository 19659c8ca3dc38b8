Namespace GUI.Main.AuthRestore
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AuthRestoreCompletePanel
    Inherits System.Windows.Forms.UserControl

    'UserControl はコンポーネント一覧をクリーンアップするために Dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer
    Friend WithEvents btnLog_Acs As System.Windows.Forms.Button
    Friend WithEvents lblResult_No As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.btnLog_Acs = New System.Windows.Forms.Button()
        Me.lblResult_No = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'btnLog_Acs
        '
        Me.btnLog_Acs.Location = New System.Drawing.Point(438, 44)
        Me.btnLog_Acs.Name = "btnLog_Acs"
        Me.btnLog_Acs.Size = New System.Drawing.Size(144, 29)
        Me.btnLog_Acs.TabIndex = 16
        Me.btnLog_Acs.Text = "ログ表示(&L)"
        '
        'lblResult_No
        '
        Me.lblResult_No.Location = New System.Drawing.Point(10, 10)
        Me.lblResult_No.Name = "lblResult_No"
        Me.lblResult_No.Size = New System.Drawing.Size(574, 26)
        Me.lblResult_No.TabIndex = 15
        Me.lblResult_No.Text = "認証設定のリストアに成功しました。"
        '
        'AuthRestoreCompletePanel
        '
        Me.Controls.Add(Me.btnLog_Acs)
        Me.Controls.Add(Me.lblResult_No)
        Me.Name = "AuthRestoreCompletePanel"
        Me.Size = New System.Drawing.Size(594, 319)
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
