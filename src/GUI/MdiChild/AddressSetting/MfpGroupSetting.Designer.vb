Namespace GUI.MdiChild.AddressSetting
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MfpGroupSetting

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
    Friend WithEvents lstGroup As System.Windows.Forms.ListView
    Friend WithEvents pnlTitle As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblGroupItemCount As System.Windows.Forms.Label
    Friend WithEvents pnlButton As System.Windows.Forms.Panel
    Friend WithEvents btnEdit_AcsD As System.Windows.Forms.Button
    Friend WithEvents btnDelete_Acs As System.Windows.Forms.Button
    Friend WithEvents btnCopy_Acs As System.Windows.Forms.Button
    Friend WithEvents btnPaste_Acs As System.Windows.Forms.Button
    Friend WithEvents lblFilter As System.Windows.Forms.Label
    Friend WithEvents txtFilter As System.Windows.Forms.TextBox
    Friend WithEvents btnFind_AcsD As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

    Friend WithEvents EditContextMenu As System.Windows.Forms.ContextMenu
    Friend WithEvents ctmEdit As System.Windows.Forms.MenuItem
    Friend WithEvents ctmLine1 As System.Windows.Forms.MenuItem
    Friend WithEvents ctmDelete As System.Windows.Forms.MenuItem
    Friend WithEvents ctmLine2 As System.Windows.Forms.MenuItem
    Friend WithEvents ctmCopy As System.Windows.Forms.MenuItem
    Friend WithEvents ctmPaste As System.Windows.Forms.MenuItem
    Friend WithEvents ctmFind As System.Windows.Forms.MenuItem

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.pnlList = New System.Windows.Forms.Panel
        Me.lstGroup = New System.Windows.Forms.ListView
        Me.pnlTitle = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblGroupItemCount = New System.Windows.Forms.Label
        Me.pnlButton = New System.Windows.Forms.Panel
        Me.btnEdit_AcsD = New System.Windows.Forms.Button
        Me.btnDelete_Acs = New System.Windows.Forms.Button
        Me.btnCopy_Acs = New System.Windows.Forms.Button
        Me.btnPaste_Acs = New System.Windows.Forms.Button
        Me.lblFilter = New System.Windows.Forms.Label
        Me.txtFilter = New System.Windows.Forms.TextBox
        Me.btnFind_AcsD = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlList.SuspendLayout()
        Me.pnlTitle.SuspendLayout()
        Me.pnlButton.SuspendLayout()
        Me.EditContextMenu = New System.Windows.Forms.ContextMenu
        Me.ctmEdit = New System.Windows.Forms.MenuItem
        Me.ctmLine1 = New System.Windows.Forms.MenuItem
        Me.ctmDelete = New System.Windows.Forms.MenuItem
        Me.ctmLine2 = New System.Windows.Forms.MenuItem
        Me.ctmCopy = New System.Windows.Forms.MenuItem
        Me.ctmPaste = New System.Windows.Forms.MenuItem
        Me.ctmFind = New System.Windows.Forms.MenuItem
        Me.EditContextMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.ctmEdit, Me.ctmLine1, Me.ctmDelete, Me.ctmLine2, Me.ctmCopy, Me.ctmPaste, Me.ctmFind})
        Me.ctmEdit.Index = 0
        Me.ctmLine1.Index = 1
        Me.ctmLine1.Text = "-"
        Me.ctmDelete.Index = 2
        Me.ctmLine2.Index = 3
        Me.ctmLine2.Text = "-"
        Me.ctmCopy.Index = 4
        Me.ctmPaste.Index = 5
        Me.ctmFind.Index = 6
        Me.SuspendLayout()
        '
        'pnlList
        '
        Me.pnlList.Controls.Add(Me.lstGroup)
        Me.pnlList.Location = New System.Drawing.Point(0, 32)
        Me.pnlList.Name = "pnlList"
        Me.pnlList.Size = New System.Drawing.Size(409, 397)
        Me.pnlList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlList.TabIndex = 0
        '
        'lstGroup
        '
        Me.lstGroup.Location = New System.Drawing.Point(0, 0)
        Me.lstGroup.Name = "lstGroup"
        Me.lstGroup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstGroup.Size = New System.Drawing.Size(409, 397)
        Me.lstGroup.View = System.Windows.Forms.View.Details
        Me.lstGroup.FullRowSelect = True
        Me.lstGroup.HideSelection = False
        Me.lstGroup.TabIndex = 1
        '
        'pnlTitle
        '
        Me.pnlTitle.Controls.Add(Me.Label3)
        Me.pnlTitle.Controls.Add(Me.lblGroupItemCount)
        Me.pnlTitle.Location = New System.Drawing.Point(0, 0)
        Me.pnlTitle.Name = "pnlTitle"
        Me.pnlTitle.Size = New System.Drawing.Size(529, 32)
        Me.pnlTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTitle.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(4, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(200, 20)
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Text = "グループ宛先"
        Me.Label3.TabIndex = 3
        '
        'lblGroupItemCount
        '
        Me.lblGroupItemCount.Location = New System.Drawing.Point(210, 6)
        Me.lblGroupItemCount.Name = "lblGroupItemCount"
        Me.lblGroupItemCount.Size = New System.Drawing.Size(300, 20)
        Me.lblGroupItemCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblGroupItemCount.TabIndex = 4
        '
        'pnlButton
        '
        Me.pnlButton.Controls.Add(Me.btnEdit_AcsD)
        Me.pnlButton.Controls.Add(Me.btnDelete_Acs)
        Me.pnlButton.Controls.Add(Me.btnCopy_Acs)
        Me.pnlButton.Controls.Add(Me.btnPaste_Acs)
        Me.pnlButton.Controls.Add(Me.lblFilter)
        Me.pnlButton.Controls.Add(Me.txtFilter)
        Me.pnlButton.Controls.Add(Me.btnFind_AcsD)
        Me.pnlButton.Location = New System.Drawing.Point(409, 32)
        Me.pnlButton.Name = "pnlButton"
        Me.pnlButton.Size = New System.Drawing.Size(120, 397)
        Me.pnlButton.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlButton.TabIndex = 5
        '
        'btnEdit_AcsD
        '
        Me.btnEdit_AcsD.Location = New System.Drawing.Point(8, 8)
        Me.btnEdit_AcsD.Name = "btnEdit_AcsD"
        Me.btnEdit_AcsD.Size = New System.Drawing.Size(104, 24)
        Me.btnEdit_AcsD.Text = "編集..."
        Me.btnEdit_AcsD.TabIndex = 6
        '
        'btnDelete_Acs
        '
        Me.btnDelete_Acs.Location = New System.Drawing.Point(8, 36)
        Me.btnDelete_Acs.Name = "btnDelete_Acs"
        Me.btnDelete_Acs.Size = New System.Drawing.Size(104, 24)
        Me.btnDelete_Acs.Text = "削除"
        Me.btnDelete_Acs.TabIndex = 7
        '
        'btnCopy_Acs
        '
        Me.btnCopy_Acs.Location = New System.Drawing.Point(8, 72)
        Me.btnCopy_Acs.Name = "btnCopy_Acs"
        Me.btnCopy_Acs.Size = New System.Drawing.Size(104, 24)
        Me.btnCopy_Acs.Text = "コピー"
        Me.btnCopy_Acs.TabIndex = 8
        '
        'btnPaste_Acs
        '
        Me.btnPaste_Acs.Location = New System.Drawing.Point(8, 100)
        Me.btnPaste_Acs.Name = "btnPaste_Acs"
        Me.btnPaste_Acs.Size = New System.Drawing.Size(104, 24)
        Me.btnPaste_Acs.Text = "貼り付け"
        Me.btnPaste_Acs.TabIndex = 9
        '
        'lblFilter
        '
        Me.lblFilter.Location = New System.Drawing.Point(8, 136)
        Me.lblFilter.Name = "lblFilter"
        Me.lblFilter.Size = New System.Drawing.Size(104, 20)
        Me.lblFilter.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFilter.Text = "検索文字列:"
        Me.lblFilter.TabIndex = 10
        '
        'txtFilter
        '
        Me.txtFilter.Location = New System.Drawing.Point(8, 156)
        Me.txtFilter.Name = "txtFilter"
        Me.txtFilter.Size = New System.Drawing.Size(104, 20)
        Me.txtFilter.TabIndex = 11
        '
        'btnFind_AcsD
        '
        Me.btnFind_AcsD.Location = New System.Drawing.Point(8, 180)
        Me.btnFind_AcsD.Name = "btnFind_AcsD"
        Me.btnFind_AcsD.Size = New System.Drawing.Size(104, 24)
        Me.btnFind_AcsD.Text = "検索"
        Me.btnFind_AcsD.TabIndex = 12
        '
        'MfpGroupSetting
        '
        Me.Controls.Add(Me.pnlList)
        Me.Controls.Add(Me.pnlTitle)
        Me.Controls.Add(Me.pnlButton)
        Me.Name = "MfpGroupSetting"
        Me.Size = New System.Drawing.Size(529, 429)
        Me.pnlList.ResumeLayout(False)
        Me.pnlTitle.ResumeLayout(False)
        Me.pnlButton.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
