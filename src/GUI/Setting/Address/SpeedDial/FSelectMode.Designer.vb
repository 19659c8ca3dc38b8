Namespace GUI.Setting.Address.SpeedDial
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FSelectMode
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not (components Is Nothing) Then
            RemoveHandler ctlSendMode.SendModeChanged, AddressOf mySendModeChanged
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    Protected WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents lnkHelp As System.Windows.Forms.LinkLabel
    Friend WithEvents ctlSendMode As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlSelectSendModeSpeedDial
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.lnkHelp = New System.Windows.Forms.LinkLabel
        Me.grpSendMode = New System.Windows.Forms.GroupBox
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.grpTargetModel = New System.Windows.Forms.GroupBox
        Me.ctlTargetModel = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlTargetDevice
        Me.ctlSendMode = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlSelectSendModeSpeedDial
        Me.grpSendMode.SuspendLayout()
        Me.grpTargetModel.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(161, 178)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(108, 26)
        Me.btnOK.TabIndex = 4
        Me.btnOK.Tag = "02274"
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(277, 178)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(108, 26)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Tag = "02394"
        Me.btnCancel.Text = "Cancel"
        '
        'lnkHelp
        '
        Me.lnkHelp.BackColor = System.Drawing.Color.Transparent
        Me.lnkHelp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lnkHelp.Location = New System.Drawing.Point(20, 182)
        Me.lnkHelp.Name = "lnkHelp"
        Me.lnkHelp.Size = New System.Drawing.Size(100, 16)
        Me.lnkHelp.TabIndex = 6
        Me.lnkHelp.TabStop = True
        Me.lnkHelp.Tag = "02611"
        Me.lnkHelp.Text = "Help"
        Me.lnkHelp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grpSendMode
        '
        Me.grpSendMode.Controls.Add(Me.ctlSendMode)
        Me.grpSendMode.Location = New System.Drawing.Point(12, 12)
        Me.grpSendMode.Name = "grpSendMode"
        Me.grpSendMode.Size = New System.Drawing.Size(375, 148)
        Me.grpSendMode.TabIndex = 14
        Me.grpSendMode.TabStop = False
        Me.grpSendMode.Text = "宛先区分"
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = ""
        '
        'grpTargetModel
        '
        Me.grpTargetModel.Controls.Add(Me.ctlTargetModel)
        Me.grpTargetModel.Location = New System.Drawing.Point(16, 83)
        Me.grpTargetModel.Name = "grpTargetModel"
        Me.grpTargetModel.Size = New System.Drawing.Size(440, 88)
        Me.grpTargetModel.TabIndex = 16
        Me.grpTargetModel.TabStop = False
        Me.grpTargetModel.Text = "相手先機種"
        Me.grpTargetModel.Visible = False
        '
        'ctlTargetModel
        '
        Me.ctlTargetModel.ColorEnabled = True
        Me.ctlTargetModel.Location = New System.Drawing.Point(20, 18)
        Me.ctlTargetModel.MonoEnabled = True
        Me.ctlTargetModel.Name = "ctlTargetModel"
        Me.ctlTargetModel.Size = New System.Drawing.Size(408, 58)
        Me.ctlTargetModel.TabIndex = 0
        '
        'ctlSendMode
        '
        Me.ctlSendMode.BoxEnabled = True
        Me.ctlSendMode.BoxFaxEnabled = True
        Me.ctlSendMode.EmailEnabled = True
        Me.ctlSendMode.FaxEnabled = True
        Me.ctlSendMode.FtpEnabled = True
        Me.ctlSendMode.IfaxEnabled = True
        Me.ctlSendMode.IPAddressFaxEnabled = True
        Me.ctlSendMode.Location = New System.Drawing.Point(9, 18)
        Me.ctlSendMode.Name = "ctlSendMode"
        Me.ctlSendMode.SipFaxEnabled = True
        Me.ctlSendMode.Size = New System.Drawing.Size(360, 124)
        Me.ctlSendMode.SmbEnabled = True
        Me.ctlSendMode.TabIndex = 0
        Me.ctlSendMode.WebDavEnabled = True
        '
        'FSelectMode
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(394, 208)
        Me.Controls.Add(Me.grpSendMode)
        Me.Controls.Add(Me.grpTargetModel)
        Me.Controls.Add(Me.lnkHelp)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.HelpProvider1.SetHelpKeyword(Me, "/data/ABU2_addressEdit.html#SelectDestinationType")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Name = "FSelectMode"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "宛先区分の選択"
        Me.grpSendMode.ResumeLayout(False)
        Me.grpTargetModel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents grpSendMode As System.Windows.Forms.GroupBox
    Friend WithEvents grpTargetModel As System.Windows.Forms.GroupBox
    Friend WithEvents ctlTargetModel As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlTargetDevice

End Class
End Namespace
