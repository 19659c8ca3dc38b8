Namespace GUI.MdiChild.AdminSetting.UserControl
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCtlAdminIpRange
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

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblStart_Acs = New System.Windows.Forms.Label
        Me.txtStart = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
        Me.lblEnd_Acs = New System.Windows.Forms.Label
        Me.txtEnd = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
        Me.lblDetail = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'lblStart_Acs
        '
        Me.lblStart_Acs.Text = "開始アドレス"
        Me.lblStart_Acs.Location = New System.Drawing.Point(16, 12)
        Me.lblStart_Acs.Name = "lblStart_Acs"
        Me.lblStart_Acs.Size = New System.Drawing.Size(148, 20)
        Me.lblStart_Acs.TabIndex = 0
        '
        'txtStart
        '
        Me.txtStart.Location = New System.Drawing.Point(168, 8)
        Me.txtStart.Name = "txtStart"
        Me.txtStart.Size = New System.Drawing.Size(200, 19)
        Me.txtStart.TabIndex = 1
        '
        'lblEnd_Acs
        '
        Me.lblEnd_Acs.Text = "終了アドレス"
        Me.lblEnd_Acs.Location = New System.Drawing.Point(16, 40)
        Me.lblEnd_Acs.Name = "lblEnd_Acs"
        Me.lblEnd_Acs.Size = New System.Drawing.Size(148, 20)
        Me.lblEnd_Acs.TabIndex = 2
        '
        'txtEnd
        '
        Me.txtEnd.Location = New System.Drawing.Point(168, 36)
        Me.txtEnd.Name = "txtEnd"
        Me.txtEnd.Size = New System.Drawing.Size(200, 19)
        Me.txtEnd.TabIndex = 3
        '
        'lblDetail
        '
        Me.lblDetail.BackColor = System.Drawing.SystemColors.Control
        Me.lblDetail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblDetail.Multiline = True
        Me.lblDetail.ReadOnly = True
        Me.lblDetail.Text = ""
        Me.lblDetail.Location = New System.Drawing.Point(40, 120)
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.Size = New System.Drawing.Size(520, 64)
        Me.lblDetail.TabIndex = 4
        '
        'UCtlAdminIpRange
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblStart_Acs)
        Me.Controls.Add(Me.txtStart)
        Me.Controls.Add(Me.lblEnd_Acs)
        Me.Controls.Add(Me.txtEnd)
        Me.Controls.Add(Me.lblDetail)
        Me.Name = "UCtlAdminIpRange"
        Me.Size = New System.Drawing.Size(576, 192)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblStart_Acs As System.Windows.Forms.Label
    Friend WithEvents txtStart As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
    Friend WithEvents lblEnd_Acs As System.Windows.Forms.Label
    Friend WithEvents txtEnd As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
    Friend WithEvents lblDetail As System.Windows.Forms.TextBox
End Class
End Namespace
