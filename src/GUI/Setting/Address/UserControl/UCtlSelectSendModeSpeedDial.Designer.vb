Namespace GUI.Setting.Address.UserControl
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCtlSelectSendModeSpeedDial
    Inherits System.Windows.Forms.UserControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents rdoBoxFax_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoBox_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoSmb_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoFtp_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoEmail_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoIfax_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoSipFax_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoIPAddressFax_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoFax_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoWebDav_Acs As System.Windows.Forms.RadioButton

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.rdoBoxFax_Acs = New System.Windows.Forms.RadioButton()
        Me.rdoBox_Acs = New System.Windows.Forms.RadioButton()
        Me.rdoSmb_Acs = New System.Windows.Forms.RadioButton()
        Me.rdoFtp_Acs = New System.Windows.Forms.RadioButton()
        Me.rdoEmail_Acs = New System.Windows.Forms.RadioButton()
        Me.rdoIfax_Acs = New System.Windows.Forms.RadioButton()
        Me.rdoSipFax_Acs = New System.Windows.Forms.RadioButton()
        Me.rdoIPAddressFax_Acs = New System.Windows.Forms.RadioButton()
        Me.rdoFax_Acs = New System.Windows.Forms.RadioButton()
        Me.rdoWebDav_Acs = New System.Windows.Forms.RadioButton()
        Me.SuspendLayout()
        '
        'rdoBoxFax_Acs
        '
        Me.rdoBoxFax_Acs.Location = New System.Drawing.Point(0, 104)
        Me.rdoBoxFax_Acs.Name = "rdoBoxFax_Acs"
        Me.rdoBoxFax_Acs.Size = New System.Drawing.Size(220, 26)
        Me.rdoBoxFax_Acs.TabIndex = 8
        Me.rdoBoxFax_Acs.Text = "ボックス（スキャナ）"
        '
        'rdoBox_Acs
        '
        Me.rdoBox_Acs.Location = New System.Drawing.Point(204, 104)
        Me.rdoBox_Acs.Name = "rdoBox_Acs"
        Me.rdoBox_Acs.Size = New System.Drawing.Size(220, 26)
        Me.rdoBox_Acs.TabIndex = 5
        Me.rdoBox_Acs.Text = "ボックス"
        '
        'rdoSmb_Acs
        '
        Me.rdoSmb_Acs.Location = New System.Drawing.Point(204, 26)
        Me.rdoSmb_Acs.Name = "rdoSmb_Acs"
        Me.rdoSmb_Acs.Size = New System.Drawing.Size(220, 26)
        Me.rdoSmb_Acs.TabIndex = 6
        Me.rdoSmb_Acs.Text = "SMB"
        '
        'rdoFtp_Acs
        '
        Me.rdoFtp_Acs.Location = New System.Drawing.Point(204, 52)
        Me.rdoFtp_Acs.Name = "rdoFtp_Acs"
        Me.rdoFtp_Acs.Size = New System.Drawing.Size(220, 26)
        Me.rdoFtp_Acs.TabIndex = 7
        Me.rdoFtp_Acs.Text = "FTP"
        '
        'rdoEmail_Acs
        '
        Me.rdoEmail_Acs.Location = New System.Drawing.Point(204, 0)
        Me.rdoEmail_Acs.Name = "rdoEmail_Acs"
        Me.rdoEmail_Acs.Size = New System.Drawing.Size(220, 26)
        Me.rdoEmail_Acs.TabIndex = 4
        Me.rdoEmail_Acs.Text = "E-Mail"
        '
        'rdoIfax_Acs
        '
        Me.rdoIfax_Acs.Location = New System.Drawing.Point(0, 26)
        Me.rdoIfax_Acs.Name = "rdoIfax_Acs"
        Me.rdoIfax_Acs.Size = New System.Drawing.Size(220, 26)
        Me.rdoIfax_Acs.TabIndex = 3
        Me.rdoIfax_Acs.Text = "インターネットファクス"
        '
        'rdoSipFax_Acs
        '
        Me.rdoSipFax_Acs.Location = New System.Drawing.Point(0, 52)
        Me.rdoSipFax_Acs.Name = "rdoSipFax_Acs"
        Me.rdoSipFax_Acs.Size = New System.Drawing.Size(220, 26)
        Me.rdoSipFax_Acs.TabIndex = 1
        Me.rdoSipFax_Acs.Text = "SIPファクス"
        '
        'rdoIPAddressFax_Acs
        '
        Me.rdoIPAddressFax_Acs.Location = New System.Drawing.Point(0, 78)
        Me.rdoIPAddressFax_Acs.Name = "rdoIPAddressFax_Acs"
        Me.rdoIPAddressFax_Acs.Size = New System.Drawing.Size(220, 26)
        Me.rdoIPAddressFax_Acs.TabIndex = 2
        Me.rdoIPAddressFax_Acs.Text = "IPアドレスファクス"
        '
        'rdoFax_Acs
        '
        Me.rdoFax_Acs.Checked = True
        Me.rdoFax_Acs.Location = New System.Drawing.Point(0, 0)
        Me.rdoFax_Acs.Name = "rdoFax_Acs"
        Me.rdoFax_Acs.Size = New System.Drawing.Size(220, 26)
        Me.rdoFax_Acs.TabIndex = 0
        Me.rdoFax_Acs.TabStop = True
        Me.rdoFax_Acs.Text = "ファクス"
        '
        'rdoWebDav_Acs
        '
        Me.rdoWebDav_Acs.Location = New System.Drawing.Point(204, 78)
        Me.rdoWebDav_Acs.Name = "rdoWebDav_Acs"
        Me.rdoWebDav_Acs.Size = New System.Drawing.Size(220, 26)
        Me.rdoWebDav_Acs.TabIndex = 9
        Me.rdoWebDav_Acs.Text = "WebDav"
        '
        'UCtlSelectSendModeSpeedDial
        '
        Me.Controls.Add(Me.rdoWebDav_Acs)
        Me.Controls.Add(Me.rdoBox_Acs)
        Me.Controls.Add(Me.rdoSmb_Acs)
        Me.Controls.Add(Me.rdoFtp_Acs)
        Me.Controls.Add(Me.rdoEmail_Acs)
        Me.Controls.Add(Me.rdoIfax_Acs)
        Me.Controls.Add(Me.rdoSipFax_Acs)
        Me.Controls.Add(Me.rdoIPAddressFax_Acs)
        Me.Controls.Add(Me.rdoFax_Acs)
        Me.Controls.Add(Me.rdoBoxFax_Acs)
        Me.Name = "UCtlSelectSendModeSpeedDial"
        Me.Size = New System.Drawing.Size(440, 135)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
