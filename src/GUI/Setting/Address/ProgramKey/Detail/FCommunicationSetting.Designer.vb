Namespace GUI.Setting.Address.ProgramKey.Detail
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FCommunicationSetting
    Inherits System.Windows.Forms.Form

    'Form はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents rdoEntryOn_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoEntryFalse_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents grpSetting As System.Windows.Forms.GroupBox
    Friend WithEvents chkEcmOff_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents chkV34Off_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents chkOverseas_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents pnlBottom_No As System.Windows.Forms.Panel
    Friend WithEvents lnkHelp As System.Windows.Forms.LinkLabel
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents ttpComSetting As System.Windows.Forms.ToolTip
    Friend WithEvents hlpComSetting As System.Windows.Forms.HelpProvider

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.rdoEntryOn_Acs = New System.Windows.Forms.RadioButton
        Me.rdoEntryFalse_Acs = New System.Windows.Forms.RadioButton
        Me.grpSetting = New System.Windows.Forms.GroupBox
        Me.chkEcmOff_Acs = New System.Windows.Forms.CheckBox
        Me.chkV34Off_Acs = New System.Windows.Forms.CheckBox
        Me.chkOverseas_Acs = New System.Windows.Forms.CheckBox
        Me.pnlBottom_No = New System.Windows.Forms.Panel
        Me.lnkHelp = New System.Windows.Forms.LinkLabel
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.ttpComSetting = New System.Windows.Forms.ToolTip(Me.components)
        Me.hlpComSetting = New System.Windows.Forms.HelpProvider
        Me.grpSetting.SuspendLayout()
        Me.pnlBottom_No.SuspendLayout()
        Me.SuspendLayout()
        '
        'rdoEntryOn_Acs
        '
        Me.rdoEntryOn_Acs.Location = New System.Drawing.Point(12, 12)
        Me.rdoEntryOn_Acs.Name = "rdoEntryOn_Acs"
        Me.rdoEntryOn_Acs.Size = New System.Drawing.Size(180, 20)
        Me.rdoEntryOn_Acs.Text = "設定する"
        Me.rdoEntryOn_Acs.TabIndex = 0
        '
        'rdoEntryFalse_Acs
        '
        Me.rdoEntryFalse_Acs.Location = New System.Drawing.Point(200, 12)
        Me.rdoEntryFalse_Acs.Name = "rdoEntryFalse_Acs"
        Me.rdoEntryFalse_Acs.Size = New System.Drawing.Size(180, 20)
        Me.rdoEntryFalse_Acs.Text = "設定しない"
        Me.rdoEntryFalse_Acs.TabIndex = 1
        '
        'grpSetting
        '
        Me.grpSetting.Controls.Add(Me.chkEcmOff_Acs)
        Me.grpSetting.Controls.Add(Me.chkV34Off_Acs)
        Me.grpSetting.Controls.Add(Me.chkOverseas_Acs)
        Me.grpSetting.Location = New System.Drawing.Point(12, 40)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(376, 112)
        Me.grpSetting.Text = "通信設定"
        Me.grpSetting.TabIndex = 2
        '
        'chkEcmOff_Acs
        '
        Me.chkEcmOff_Acs.Location = New System.Drawing.Point(16, 20)
        Me.chkEcmOff_Acs.Name = "chkEcmOff_Acs"
        Me.chkEcmOff_Acs.Size = New System.Drawing.Size(340, 20)
        Me.chkEcmOff_Acs.Text = "ECM送信しない"
        Me.chkEcmOff_Acs.TabIndex = 3
        '
        'chkV34Off_Acs
        '
        Me.chkV34Off_Acs.Location = New System.Drawing.Point(16, 48)
        Me.chkV34Off_Acs.Name = "chkV34Off_Acs"
        Me.chkV34Off_Acs.Size = New System.Drawing.Size(340, 20)
        Me.chkV34Off_Acs.Text = "V.34を使わない"
        Me.chkV34Off_Acs.TabIndex = 4
        '
        'chkOverseas_Acs
        '
        Me.chkOverseas_Acs.Location = New System.Drawing.Point(16, 76)
        Me.chkOverseas_Acs.Name = "chkOverseas_Acs"
        Me.chkOverseas_Acs.Size = New System.Drawing.Size(340, 20)
        Me.chkOverseas_Acs.Text = "海外通信"
        Me.chkOverseas_Acs.TabIndex = 5
        '
        'pnlBottom_No
        '
        Me.pnlBottom_No.Controls.Add(Me.lnkHelp)
        Me.pnlBottom_No.Controls.Add(Me.btnOK)
        Me.pnlBottom_No.Controls.Add(Me.btnCancel)
        Me.pnlBottom_No.Location = New System.Drawing.Point(0, 196)
        Me.pnlBottom_No.Name = "pnlBottom_No"
        Me.pnlBottom_No.Size = New System.Drawing.Size(400, 44)
        Me.pnlBottom_No.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlBottom_No.TabIndex = 6
        '
        'lnkHelp
        '
        Me.lnkHelp.Location = New System.Drawing.Point(12, 14)
        Me.lnkHelp.Name = "lnkHelp"
        Me.lnkHelp.Size = New System.Drawing.Size(80, 16)
        Me.lnkHelp.Text = "ヘルプ"
        Me.lnkHelp.TabIndex = 7
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(220, 10)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 24)
        Me.btnOK.Text = "OK"
        Me.btnOK.TabIndex = 8
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(308, 10)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 24)
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.TabIndex = 9
        '
        'FCommunicationSetting
        '
        Me.Controls.Add(Me.rdoEntryOn_Acs)
        Me.Controls.Add(Me.rdoEntryFalse_Acs)
        Me.Controls.Add(Me.grpSetting)
        Me.Controls.Add(Me.pnlBottom_No)
        Me.Name = "FCommunicationSetting"
        Me.ClientSize = New System.Drawing.Size(400, 240)
        Me.grpSetting.ResumeLayout(False)
        Me.pnlBottom_No.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
