Namespace GUI.Setting.Address.UserControl
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCtlDetailBookCopy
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
    Friend WithEvents lblCenter_Acs As System.Windows.Forms.Label
    Friend WithEvents txtCenter As System.Windows.Forms.TextBox
    Friend WithEvents lblDetail As System.Windows.Forms.TextBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.chkSetting_Acs = New System.Windows.Forms.CheckBox
        Me.lblCenter_Acs = New System.Windows.Forms.Label
        Me.txtCenter = New System.Windows.Forms.TextBox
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
        'lblCenter_Acs
        '
        Me.lblCenter_Acs.Location = New System.Drawing.Point(16, 40)
        Me.lblCenter_Acs.Name = "lblCenter_Acs"
        Me.lblCenter_Acs.Size = New System.Drawing.Size(100, 20)
        Me.lblCenter_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCenter_Acs.Text = "中消し:"
        Me.lblCenter_Acs.TabIndex = 1
        '
        'txtCenter
        '
        Me.txtCenter.Location = New System.Drawing.Point(120, 40)
        Me.txtCenter.Name = "txtCenter"
        Me.txtCenter.Size = New System.Drawing.Size(100, 20)
        Me.txtCenter.TabIndex = 2
        '
        'lblDetail
        '
        Me.lblDetail.Location = New System.Drawing.Point(16, 68)
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.Size = New System.Drawing.Size(320, 88)
        Me.lblDetail.TabIndex = 3
        '
        'UCtlDetailBookCopy
        '
        Me.Controls.Add(Me.chkSetting_Acs)
        Me.Controls.Add(Me.lblCenter_Acs)
        Me.Controls.Add(Me.txtCenter)
        Me.Controls.Add(Me.lblDetail)
        Me.Name = "UCtlDetailBookCopy"
        Me.Size = New System.Drawing.Size(360, 168)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
