Namespace GUI.Setting.Address.SubjectContext
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FSubjectEdit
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

    Friend WithEvents lblMailNo As System.Windows.Forms.Label
    Friend WithEvents lblNumber As System.Windows.Forms.Label
    Friend WithEvents lblTitle_Acs As System.Windows.Forms.Label
    Friend WithEvents txtMailInfo As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
    Friend WithEvents lblNecessary As System.Windows.Forms.Label
    Friend WithEvents pnlButtons As System.Windows.Forms.Panel
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents lnkHelp As System.Windows.Forms.LinkLabel
    Friend WithEvents ttlMailAddInfo As System.Windows.Forms.ToolTip
    Friend WithEvents hlpMailAddInfo As System.Windows.Forms.HelpProvider

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.lblMailNo = New System.Windows.Forms.Label
        Me.lblNumber = New System.Windows.Forms.Label
        Me.lblTitle_Acs = New System.Windows.Forms.Label
        Me.txtMailInfo = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
        Me.lblNecessary = New System.Windows.Forms.Label
        Me.pnlButtons = New System.Windows.Forms.Panel
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.lnkHelp = New System.Windows.Forms.LinkLabel
        Me.ttlMailAddInfo = New System.Windows.Forms.ToolTip(Me.components)
        Me.hlpMailAddInfo = New System.Windows.Forms.HelpProvider
        Me.pnlButtons.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblMailNo
        '
        Me.lblMailNo.Location = New System.Drawing.Point(8, 16)
        Me.lblMailNo.Name = "lblMailNo"
        Me.lblMailNo.Size = New System.Drawing.Size(104, 20)
        Me.lblMailNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMailNo.Text = "番号:"
        Me.lblMailNo.TabIndex = 0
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
        'lblTitle_Acs
        '
        Me.lblTitle_Acs.Location = New System.Drawing.Point(8, 48)
        Me.lblTitle_Acs.Name = "lblTitle_Acs"
        Me.lblTitle_Acs.Size = New System.Drawing.Size(104, 20)
        Me.lblTitle_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTitle_Acs.Text = "件名:"
        Me.lblTitle_Acs.TabIndex = 2
        '
        'txtMailInfo
        '
        Me.txtMailInfo.Location = New System.Drawing.Point(116, 48)
        Me.txtMailInfo.Name = "txtMailInfo"
        Me.txtMailInfo.Size = New System.Drawing.Size(268, 20)
        Me.txtMailInfo.TabIndex = 3
        '
        'lblNecessary
        '
        Me.lblNecessary.Location = New System.Drawing.Point(8, 120)
        Me.lblNecessary.Name = "lblNecessary"
        Me.lblNecessary.Size = New System.Drawing.Size(376, 16)
        Me.lblNecessary.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNecessary.Text = "AboutNecessary"
        Me.lblNecessary.TabIndex = 4
        '
        'pnlButtons
        '
        Me.pnlButtons.Controls.Add(Me.btnOK)
        Me.pnlButtons.Controls.Add(Me.btnCancel)
        Me.pnlButtons.Controls.Add(Me.lnkHelp)
        Me.pnlButtons.Location = New System.Drawing.Point(0, 156)
        Me.pnlButtons.Name = "pnlButtons"
        Me.pnlButtons.Size = New System.Drawing.Size(396, 44)
        Me.pnlButtons.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlButtons.TabIndex = 5
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(160, 11)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.Text = "OK"
        Me.btnOK.TabIndex = 6
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(244, 11)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.TabIndex = 7
        '
        'lnkHelp
        '
        Me.lnkHelp.Location = New System.Drawing.Point(8, 15)
        Me.lnkHelp.Name = "lnkHelp"
        Me.lnkHelp.Size = New System.Drawing.Size(60, 16)
        Me.lnkHelp.Text = "ヘルプ"
        Me.lnkHelp.TabIndex = 8
        '
        'FSubjectEdit
        '
        Me.Controls.Add(Me.lblMailNo)
        Me.Controls.Add(Me.lblNumber)
        Me.Controls.Add(Me.lblTitle_Acs)
        Me.Controls.Add(Me.txtMailInfo)
        Me.Controls.Add(Me.lblNecessary)
        Me.Controls.Add(Me.pnlButtons)
        Me.Name = "FSubjectEdit"
        Me.ClientSize = New System.Drawing.Size(396, 200)
        Me.pnlButtons.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
