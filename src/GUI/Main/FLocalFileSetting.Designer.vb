Namespace GUI.Main
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FLocalFileSetting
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
    Friend WithEvents rdoSelectSIPFax_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoSelectIPAddr_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoSelectNothing_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents btnOK As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.rdoSelectSIPFax_Acs = New System.Windows.Forms.RadioButton()
        Me.rdoSelectIPAddr_Acs = New System.Windows.Forms.RadioButton()
        Me.rdoSelectNothing_Acs = New System.Windows.Forms.RadioButton()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "AdminToolHelp.chm"
        '
        'rdoSelectSIPFax_Acs
        '
        Me.rdoSelectSIPFax_Acs.Location = New System.Drawing.Point(28, 60)
        Me.rdoSelectSIPFax_Acs.Name = "rdoSelectSIPFax_Acs"
        Me.rdoSelectSIPFax_Acs.Size = New System.Drawing.Size(348, 28)
        Me.rdoSelectSIPFax_Acs.TabIndex = 1
        Me.rdoSelectSIPFax_Acs.Text = "SIPファクス"
        '
        'rdoSelectIPAddr_Acs
        '
        Me.rdoSelectIPAddr_Acs.Location = New System.Drawing.Point(28, 96)
        Me.rdoSelectIPAddr_Acs.Name = "rdoSelectIPAddr_Acs"
        Me.rdoSelectIPAddr_Acs.Size = New System.Drawing.Size(348, 28)
        Me.rdoSelectIPAddr_Acs.TabIndex = 2
        Me.rdoSelectIPAddr_Acs.Text = "IPアドレスファクス"
        '
        'rdoSelectNothing_Acs
        '
        Me.rdoSelectNothing_Acs.Location = New System.Drawing.Point(28, 24)
        Me.rdoSelectNothing_Acs.Name = "rdoSelectNothing_Acs"
        Me.rdoSelectNothing_Acs.Size = New System.Drawing.Size(348, 28)
        Me.rdoSelectNothing_Acs.TabIndex = 0
        Me.rdoSelectNothing_Acs.Text = "設定なし"
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(144, 156)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(108, 26)
        Me.btnOK.TabIndex = 3
        Me.btnOK.Text = "OK"
        '
        'FLocalFileSetting
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(392, 206)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.rdoSelectNothing_Acs)
        Me.Controls.Add(Me.rdoSelectIPAddr_Acs)
        Me.Controls.Add(Me.rdoSelectSIPFax_Acs)
        Me.Name = "FLocalFileSetting"
        Me.Text = "装置オプション情報"
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
