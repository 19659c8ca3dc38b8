Namespace GUI.Setting.Address.UserControl
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FSelectList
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

    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents lstData As System.Windows.Forms.ListView
    Friend WithEvents lblTitleCount As System.Windows.Forms.Label
    Friend WithEvents lblCount As System.Windows.Forms.Label
    Friend WithEvents lnkHelp As System.Windows.Forms.LinkLabel
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.lblMessage = New System.Windows.Forms.Label
        Me.lstData = New System.Windows.Forms.ListView
        Me.lblTitleCount = New System.Windows.Forms.Label
        Me.lblCount = New System.Windows.Forms.Label
        Me.lnkHelp = New System.Windows.Forms.LinkLabel
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.SuspendLayout()
        '
        'lblMessage
        '
        Me.lblMessage.Location = New System.Drawing.Point(12, 8)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(376, 20)
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMessage.Text = "一覧から選択してください。"
        Me.lblMessage.TabIndex = 0
        '
        'lstData
        '
        Me.lstData.Location = New System.Drawing.Point(12, 32)
        Me.lstData.Name = "lstData"
        Me.lstData.Size = New System.Drawing.Size(376, 240)
        Me.lstData.View = System.Windows.Forms.View.Details
        Me.lstData.FullRowSelect = True
        Me.lstData.HideSelection = False
        Me.lstData.TabIndex = 1
        '
        'lblTitleCount
        '
        Me.lblTitleCount.Location = New System.Drawing.Point(12, 280)
        Me.lblTitleCount.Name = "lblTitleCount"
        Me.lblTitleCount.Size = New System.Drawing.Size(120, 20)
        Me.lblTitleCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTitleCount.Text = "件数:"
        Me.lblTitleCount.TabIndex = 2
        '
        'lblCount
        '
        Me.lblCount.Location = New System.Drawing.Point(136, 280)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.Size = New System.Drawing.Size(120, 20)
        Me.lblCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCount.Text = "0"
        Me.lblCount.TabIndex = 3
        '
        'lnkHelp
        '
        Me.lnkHelp.Location = New System.Drawing.Point(12, 320)
        Me.lnkHelp.Name = "lnkHelp"
        Me.lnkHelp.Size = New System.Drawing.Size(80, 20)
        Me.lnkHelp.Text = "ヘルプ"
        Me.lnkHelp.TabIndex = 4
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(220, 316)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 24)
        Me.btnOK.Text = "OK"
        Me.btnOK.TabIndex = 5
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(308, 316)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 24)
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.TabIndex = 6
        '
        'FSelectList
        '
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.lstData)
        Me.Controls.Add(Me.lblTitleCount)
        Me.Controls.Add(Me.lblCount)
        Me.Controls.Add(Me.lnkHelp)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Name = "FSelectList"
        Me.ClientSize = New System.Drawing.Size(400, 360)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
