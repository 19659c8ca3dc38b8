Namespace GUI.Setting.Address.PrefixSuffix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FSingleEdit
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

    Friend WithEvents lblNo As System.Windows.Forms.Label
    Friend WithEvents lblNumber As System.Windows.Forms.Label
    Friend WithEvents lblPrefix_Acs As System.Windows.Forms.Label
    Friend WithEvents txtPrefix As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
    Friend WithEvents lblSuffix_Acs As System.Windows.Forms.Label
    Friend WithEvents txtSuffix As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
    Friend WithEvents lblNecessary As System.Windows.Forms.Label
    Friend WithEvents pnlButtons As System.Windows.Forms.Panel
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents lnkHelp As System.Windows.Forms.LinkLabel
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.lblNo = New System.Windows.Forms.Label
        Me.lblNumber = New System.Windows.Forms.Label
        Me.lblPrefix_Acs = New System.Windows.Forms.Label
        Me.txtPrefix = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
        Me.lblSuffix_Acs = New System.Windows.Forms.Label
        Me.txtSuffix = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
        Me.lblNecessary = New System.Windows.Forms.Label
        Me.pnlButtons = New System.Windows.Forms.Panel
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.lnkHelp = New System.Windows.Forms.LinkLabel
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.pnlButtons.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblNo
        '
        Me.lblNo.Location = New System.Drawing.Point(8, 16)
        Me.lblNo.Name = "lblNo"
        Me.lblNo.Size = New System.Drawing.Size(104, 20)
        Me.lblNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNo.Text = "番号:"
        Me.lblNo.TabIndex = 0
        '
        'lblNumber
        '
        Me.lblNumber.Location = New System.Drawing.Point(116, 16)
        Me.lblNumber.Name = "lblNumber"
        Me.lblNumber.Size = New System.Drawing.Size(60, 20)
        Me.lblNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNumber.Text = "01"
        Me.lblNumber.TabIndex = 1
        '
        'lblPrefix_Acs
        '
        Me.lblPrefix_Acs.Location = New System.Drawing.Point(8, 48)
        Me.lblPrefix_Acs.Name = "lblPrefix_Acs"
        Me.lblPrefix_Acs.Size = New System.Drawing.Size(104, 20)
        Me.lblPrefix_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPrefix_Acs.Text = "プレフィックス:"
        Me.lblPrefix_Acs.TabIndex = 2
        '
        'txtPrefix
        '
        Me.txtPrefix.Location = New System.Drawing.Point(116, 48)
        Me.txtPrefix.Name = "txtPrefix"
        Me.txtPrefix.Size = New System.Drawing.Size(268, 20)
        Me.txtPrefix.TabIndex = 3
        '
        'lblSuffix_Acs
        '
        Me.lblSuffix_Acs.Location = New System.Drawing.Point(8, 80)
        Me.lblSuffix_Acs.Name = "lblSuffix_Acs"
        Me.lblSuffix_Acs.Size = New System.Drawing.Size(104, 20)
        Me.lblSuffix_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSuffix_Acs.Text = "サフィックス:"
        Me.lblSuffix_Acs.TabIndex = 4
        '
        'txtSuffix
        '
        Me.txtSuffix.Location = New System.Drawing.Point(116, 80)
        Me.txtSuffix.Name = "txtSuffix"
        Me.txtSuffix.Size = New System.Drawing.Size(268, 20)
        Me.txtSuffix.TabIndex = 5
        '
        'lblNecessary
        '
        Me.lblNecessary.Location = New System.Drawing.Point(8, 120)
        Me.lblNecessary.Name = "lblNecessary"
        Me.lblNecessary.Size = New System.Drawing.Size(376, 16)
        Me.lblNecessary.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNecessary.Text = "AboutNecessary"
        Me.lblNecessary.TabIndex = 6
        '
        'pnlButtons
        '
        Me.pnlButtons.Controls.Add(Me.btnOK)
        Me.pnlButtons.Controls.Add(Me.btnCancel)
        Me.pnlButtons.Controls.Add(Me.lnkHelp)
        Me.pnlButtons.Location = New System.Drawing.Point(0, 196)
        Me.pnlButtons.Name = "pnlButtons"
        Me.pnlButtons.Size = New System.Drawing.Size(400, 44)
        Me.pnlButtons.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlButtons.TabIndex = 7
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
        'lnkHelp
        '
        Me.lnkHelp.Location = New System.Drawing.Point(8, 14)
        Me.lnkHelp.Name = "lnkHelp"
        Me.lnkHelp.Size = New System.Drawing.Size(60, 16)
        Me.lnkHelp.Text = "ヘルプ"
        Me.lnkHelp.TabIndex = 10
        '
        'FSingleEdit
        '
        Me.Controls.Add(Me.lblNo)
        Me.Controls.Add(Me.lblNumber)
        Me.Controls.Add(Me.lblPrefix_Acs)
        Me.Controls.Add(Me.txtPrefix)
        Me.Controls.Add(Me.lblSuffix_Acs)
        Me.Controls.Add(Me.txtSuffix)
        Me.Controls.Add(Me.lblNecessary)
        Me.Controls.Add(Me.pnlButtons)
        Me.Name = "FSingleEdit"
        Me.ClientSize = New System.Drawing.Size(400, 240)
        Me.pnlButtons.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
