Namespace GUI.Main
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FLocalFileSettingLegicPID
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents lblIdStamp As System.Windows.Forms.Label
    Friend WithEvents lblPidLength As System.Windows.Forms.Label
    Friend WithEvents txtIdStamp As System.Windows.Forms.TextBox
    Friend WithEvents txtPidLength As System.Windows.Forms.TextBox
    Friend WithEvents lblPidLength_Asc As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.lblIdStamp = New System.Windows.Forms.Label()
        Me.lblPidLength = New System.Windows.Forms.Label()
        Me.txtIdStamp = New System.Windows.Forms.TextBox()
        Me.txtPidLength = New System.Windows.Forms.TextBox()
        Me.lblPidLength_Asc = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "AdminToolHelp.chm"
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(152, 168)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(108, 26)
        Me.btnOK.TabIndex = 10
        Me.btnOK.Text = "OK"
        '
        'lblIdStamp
        '
        Me.lblIdStamp.Location = New System.Drawing.Point(11, 54)
        Me.lblIdStamp.Name = "lblIdStamp"
        Me.lblIdStamp.Size = New System.Drawing.Size(135, 30)
        Me.lblIdStamp.TabIndex = 0
        Me.lblIdStamp.Text = "STAMP"
        '
        'lblPidLength
        '
        Me.lblPidLength.Location = New System.Drawing.Point(11, 92)
        Me.lblPidLength.Name = "lblPidLength"
        Me.lblPidLength.Size = New System.Drawing.Size(135, 30)
        Me.lblPidLength.TabIndex = 2
        Me.lblPidLength.Text = "PID長"
        '
        'txtIdStamp
        '
        Me.txtIdStamp.Location = New System.Drawing.Point(152, 51)
        Me.txtIdStamp.MaxLength = 24
        Me.txtIdStamp.Name = "txtIdStamp"
        Me.txtIdStamp.Size = New System.Drawing.Size(167, 19)
        Me.txtIdStamp.TabIndex = 1
        Me.txtIdStamp.Text = "123456789012345678901234"
        '
        'txtPidLength
        '
        Me.txtPidLength.Location = New System.Drawing.Point(152, 89)
        Me.txtPidLength.MaxLength = 3
        Me.txtPidLength.Name = "txtPidLength"
        Me.txtPidLength.Size = New System.Drawing.Size(77, 19)
        Me.txtPidLength.TabIndex = 3
        Me.txtPidLength.Text = "999"
        Me.txtPidLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPidLength_Asc
        '
        Me.lblPidLength_Asc.Location = New System.Drawing.Point(235, 89)
        Me.lblPidLength_Asc.Name = "lblPidLength_Asc"
        Me.lblPidLength_Asc.Size = New System.Drawing.Size(125, 29)
        Me.lblPidLength_Asc.TabIndex = 11
        Me.lblPidLength_Asc.Text = "(1-255)"
        '
        'FLocalFileSettingLegicPID
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(392, 206)
        Me.Controls.Add(Me.lblPidLength_Asc)
        Me.Controls.Add(Me.txtPidLength)
        Me.Controls.Add(Me.txtIdStamp)
        Me.Controls.Add(Me.lblPidLength)
        Me.Controls.Add(Me.lblIdStamp)
        Me.Controls.Add(Me.btnOK)
        Me.Name = "FLocalFileSettingLegicPID"
        Me.Text = "LEGIC(PID) 認証パラメータ設定画面"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
End Namespace
