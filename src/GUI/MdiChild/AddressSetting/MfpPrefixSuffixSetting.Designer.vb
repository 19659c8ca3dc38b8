Namespace GUI.MdiChild.AddressSetting
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MfpPrefixSuffixSetting

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents pnlList As System.Windows.Forms.Panel
    Friend WithEvents lstPrefixSuffix As System.Windows.Forms.ListView
    Friend WithEvents pnlTitle As System.Windows.Forms.Panel
    Friend WithEvents lblPrifixSuffix As System.Windows.Forms.Label
    Friend WithEvents pnlRight As System.Windows.Forms.Panel
    Friend WithEvents btnEdit_AcsD As System.Windows.Forms.Button
    Friend WithEvents btnDelete_Acs As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

    Friend WithEvents EditContextMenu As System.Windows.Forms.ContextMenu
    Friend WithEvents ctmEdit As System.Windows.Forms.MenuItem
    Friend WithEvents ctmLine1 As System.Windows.Forms.MenuItem
    Friend WithEvents ctmDelete As System.Windows.Forms.MenuItem

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.pnlList = New System.Windows.Forms.Panel
        Me.lstPrefixSuffix = New System.Windows.Forms.ListView
        Me.pnlTitle = New System.Windows.Forms.Panel
        Me.lblPrifixSuffix = New System.Windows.Forms.Label
        Me.pnlRight = New System.Windows.Forms.Panel
        Me.btnEdit_AcsD = New System.Windows.Forms.Button
        Me.btnDelete_Acs = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlList.SuspendLayout()
        Me.pnlTitle.SuspendLayout()
        Me.pnlRight.SuspendLayout()
        Me.EditContextMenu = New System.Windows.Forms.ContextMenu
        Me.ctmEdit = New System.Windows.Forms.MenuItem
        Me.ctmLine1 = New System.Windows.Forms.MenuItem
        Me.ctmDelete = New System.Windows.Forms.MenuItem
        Me.EditContextMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.ctmEdit, Me.ctmLine1, Me.ctmDelete})
        Me.ctmEdit.Index = 0
        Me.ctmLine1.Index = 1
        Me.ctmLine1.Text = "-"
        Me.ctmDelete.Index = 2
        Me.SuspendLayout()
        '
        'pnlList
        '
        Me.pnlList.Controls.Add(Me.lstPrefixSuffix)
        Me.pnlList.Location = New System.Drawing.Point(0, 32)
        Me.pnlList.Name = "pnlList"
        Me.pnlList.Size = New System.Drawing.Size(409, 397)
        Me.pnlList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlList.TabIndex = 0
        '
        'lstPrefixSuffix
        '
        Me.lstPrefixSuffix.Location = New System.Drawing.Point(0, 0)
        Me.lstPrefixSuffix.Name = "lstPrefixSuffix"
        Me.lstPrefixSuffix.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstPrefixSuffix.Size = New System.Drawing.Size(409, 397)
        Me.lstPrefixSuffix.View = System.Windows.Forms.View.Details
        Me.lstPrefixSuffix.FullRowSelect = True
        Me.lstPrefixSuffix.HideSelection = False
        Me.lstPrefixSuffix.TabIndex = 1
        '
        'pnlTitle
        '
        Me.pnlTitle.Controls.Add(Me.lblPrifixSuffix)
        Me.pnlTitle.Location = New System.Drawing.Point(0, 0)
        Me.pnlTitle.Name = "pnlTitle"
        Me.pnlTitle.Size = New System.Drawing.Size(529, 32)
        Me.pnlTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTitle.TabIndex = 2
        '
        'lblPrifixSuffix
        '
        Me.lblPrifixSuffix.Location = New System.Drawing.Point(4, 6)
        Me.lblPrifixSuffix.Name = "lblPrifixSuffix"
        Me.lblPrifixSuffix.Size = New System.Drawing.Size(300, 20)
        Me.lblPrifixSuffix.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPrifixSuffix.Text = "プレフィックス／サフィックス"
        Me.lblPrifixSuffix.TabIndex = 3
        '
        'pnlRight
        '
        Me.pnlRight.Controls.Add(Me.btnEdit_AcsD)
        Me.pnlRight.Controls.Add(Me.btnDelete_Acs)
        Me.pnlRight.Location = New System.Drawing.Point(409, 32)
        Me.pnlRight.Name = "pnlRight"
        Me.pnlRight.Size = New System.Drawing.Size(120, 397)
        Me.pnlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlRight.TabIndex = 4
        '
        'btnEdit_AcsD
        '
        Me.btnEdit_AcsD.Location = New System.Drawing.Point(8, 8)
        Me.btnEdit_AcsD.Name = "btnEdit_AcsD"
        Me.btnEdit_AcsD.Size = New System.Drawing.Size(104, 24)
        Me.btnEdit_AcsD.Text = "編集..."
        Me.btnEdit_AcsD.TabIndex = 5
        '
        'btnDelete_Acs
        '
        Me.btnDelete_Acs.Location = New System.Drawing.Point(8, 36)
        Me.btnDelete_Acs.Name = "btnDelete_Acs"
        Me.btnDelete_Acs.Size = New System.Drawing.Size(104, 24)
        Me.btnDelete_Acs.Text = "削除"
        Me.btnDelete_Acs.TabIndex = 6
        '
        'MfpPrefixSuffixSetting
        '
        Me.Controls.Add(Me.pnlList)
        Me.Controls.Add(Me.pnlTitle)
        Me.Controls.Add(Me.pnlRight)
        Me.Name = "MfpPrefixSuffixSetting"
        Me.Size = New System.Drawing.Size(529, 429)
        Me.pnlList.ResumeLayout(False)
        Me.pnlTitle.ResumeLayout(False)
        Me.pnlRight.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
