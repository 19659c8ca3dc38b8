Namespace GUI.Main.ChangeAuthMode
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChangeAuthModeWriteCompletePanel
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtAuthModeAfter As System.Windows.Forms.TextBox
    Friend WithEvents txtAuthModeBefore As System.Windows.Forms.TextBox
    Friend WithEvents lblAuthMode As System.Windows.Forms.Label
    Friend WithEvents pnlResult As System.Windows.Forms.Panel
    Friend WithEvents lblResult_No As System.Windows.Forms.Label
    Friend WithEvents btnLog_Acs As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.lblResult_No = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.btnLog_Acs = New System.Windows.Forms.Button
        Me.txtAuthModeAfter = New System.Windows.Forms.TextBox
        Me.txtAuthModeBefore = New System.Windows.Forms.TextBox
        Me.lblAuthMode = New System.Windows.Forms.Label
        Me.pnlResult = New System.Windows.Forms.Panel
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlResult.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblResult_No
        '
        Me.lblResult_No.Location = New System.Drawing.Point(10, 10)
        Me.lblResult_No.Name = "lblResult_No"
        Me.lblResult_No.Size = New System.Drawing.Size(574, 26)
        Me.lblResult_No.TabIndex = 11
        Me.lblResult_No.Text = "新しい認証モードを装置に書き込みました。"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(10, 44)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(192, 19)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "新しい認証モード"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'btnLog_Acs
        '
        Me.btnLog_Acs.Location = New System.Drawing.Point(438, 44)
        Me.btnLog_Acs.Name = "btnLog_Acs"
        Me.btnLog_Acs.Size = New System.Drawing.Size(144, 29)
        Me.btnLog_Acs.TabIndex = 14
        Me.btnLog_Acs.Text = "ログ表示(&L)"
        '
        'txtAuthModeAfter
        '
        Me.txtAuthModeAfter.Location = New System.Drawing.Point(208, 46)
        Me.txtAuthModeAfter.Name = "txtAuthModeAfter"
        Me.txtAuthModeAfter.ReadOnly = True
        Me.txtAuthModeAfter.Size = New System.Drawing.Size(372, 19)
        Me.txtAuthModeAfter.TabIndex = 15
        Me.txtAuthModeAfter.Text = ""
        '
        'txtAuthModeBefore
        '
        Me.txtAuthModeBefore.Location = New System.Drawing.Point(208, 14)
        Me.txtAuthModeBefore.Name = "txtAuthModeBefore"
        Me.txtAuthModeBefore.ReadOnly = True
        Me.txtAuthModeBefore.Size = New System.Drawing.Size(372, 19)
        Me.txtAuthModeBefore.TabIndex = 17
        Me.txtAuthModeBefore.Text = ""
        '
        'lblAuthMode
        '
        Me.lblAuthMode.Location = New System.Drawing.Point(10, 12)
        Me.lblAuthMode.Name = "lblAuthMode"
        Me.lblAuthMode.Size = New System.Drawing.Size(192, 19)
        Me.lblAuthMode.TabIndex = 16
        Me.lblAuthMode.Text = "現在の認証モード"
        Me.lblAuthMode.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'pnlResult
        '
        Me.pnlResult.Controls.Add(Me.lblAuthMode)
        Me.pnlResult.Controls.Add(Me.txtAuthModeAfter)
        Me.pnlResult.Controls.Add(Me.txtAuthModeBefore)
        Me.pnlResult.Controls.Add(Me.Label3)
        Me.pnlResult.Location = New System.Drawing.Point(6, 108)
        Me.pnlResult.Name = "pnlResult"
        Me.pnlResult.Size = New System.Drawing.Size(584, 74)
        Me.pnlResult.TabIndex = 18
        '
        'ChangeAuthModeWriteCompletePanel
        '
        Me.Controls.Add(Me.pnlResult)
        Me.Controls.Add(Me.btnLog_Acs)
        Me.Controls.Add(Me.lblResult_No)
        Me.Name = "ChangeAuthModeWriteCompletePanel"
        Me.Size = New System.Drawing.Size(594, 319)
        Me.pnlResult.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
