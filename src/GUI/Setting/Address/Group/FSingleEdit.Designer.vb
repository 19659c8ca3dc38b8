Namespace GUI.Setting.Address.Group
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

    Friend WithEvents pnlTitle As System.Windows.Forms.Panel
    Friend WithEvents lblData As System.Windows.Forms.Label
    Friend WithEvents lblItemDisplay As System.Windows.Forms.Label
    Friend WithEvents pnlHeader As System.Windows.Forms.Panel
    Friend WithEvents lblGroupAbbrNo As System.Windows.Forms.Label
    Friend WithEvents txtGroupAbbrNo As System.Windows.Forms.Label
    Friend WithEvents lblName_Acs As System.Windows.Forms.Label
    Friend WithEvents txtName As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
    Friend WithEvents lblSendType As System.Windows.Forms.Label
    Friend WithEvents lblSendTypeDetail As System.Windows.Forms.Label
    Friend WithEvents lblNecessary As System.Windows.Forms.Label
    Friend WithEvents lstAbbr As System.Windows.Forms.ListView
    Friend WithEvents pnlButton As System.Windows.Forms.Panel
    Friend WithEvents btnSelect_Acs As System.Windows.Forms.Button
    Friend WithEvents btnUnselect_Acs As System.Windows.Forms.Button
    Friend WithEvents lstMember As System.Windows.Forms.ListView
    Friend WithEvents pnlButtons_No As System.Windows.Forms.Panel
    Friend WithEvents lnkHelp As System.Windows.Forms.LinkLabel
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.pnlTitle = New System.Windows.Forms.Panel
        Me.lblData = New System.Windows.Forms.Label
        Me.lblItemDisplay = New System.Windows.Forms.Label
        Me.pnlHeader = New System.Windows.Forms.Panel
        Me.lblGroupAbbrNo = New System.Windows.Forms.Label
        Me.txtGroupAbbrNo = New System.Windows.Forms.Label
        Me.lblName_Acs = New System.Windows.Forms.Label
        Me.txtName = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
        Me.lblSendType = New System.Windows.Forms.Label
        Me.lblSendTypeDetail = New System.Windows.Forms.Label
        Me.lblNecessary = New System.Windows.Forms.Label
        Me.lstAbbr = New System.Windows.Forms.ListView
        Me.pnlButton = New System.Windows.Forms.Panel
        Me.btnSelect_Acs = New System.Windows.Forms.Button
        Me.btnUnselect_Acs = New System.Windows.Forms.Button
        Me.lstMember = New System.Windows.Forms.ListView
        Me.pnlButtons_No = New System.Windows.Forms.Panel
        Me.lnkHelp = New System.Windows.Forms.LinkLabel
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.pnlTitle.SuspendLayout()
        Me.pnlHeader.SuspendLayout()
        Me.pnlButton.SuspendLayout()
        Me.pnlButtons_No.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlTitle
        '
        Me.pnlTitle.Controls.Add(Me.lblData)
        Me.pnlTitle.Controls.Add(Me.lblItemDisplay)
        Me.pnlTitle.Location = New System.Drawing.Point(0, 104)
        Me.pnlTitle.Name = "pnlTitle"
        Me.pnlTitle.Size = New System.Drawing.Size(600, 32)
        Me.pnlTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTitle.TabIndex = 0
        '
        'lblData
        '
        Me.lblData.Location = New System.Drawing.Point(8, 8)
        Me.lblData.Name = "lblData"
        Me.lblData.Size = New System.Drawing.Size(260, 20)
        Me.lblData.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblData.Text = "短縮宛先"
        Me.lblData.TabIndex = 1
        '
        'lblItemDisplay
        '
        Me.lblItemDisplay.Location = New System.Drawing.Point(328, 8)
        Me.lblItemDisplay.Name = "lblItemDisplay"
        Me.lblItemDisplay.Size = New System.Drawing.Size(260, 20)
        Me.lblItemDisplay.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblItemDisplay.Text = "グループの宛先"
        Me.lblItemDisplay.TabIndex = 2
        '
        'pnlHeader
        '
        Me.pnlHeader.Controls.Add(Me.lblGroupAbbrNo)
        Me.pnlHeader.Controls.Add(Me.txtGroupAbbrNo)
        Me.pnlHeader.Controls.Add(Me.lblName_Acs)
        Me.pnlHeader.Controls.Add(Me.txtName)
        Me.pnlHeader.Controls.Add(Me.lblSendType)
        Me.pnlHeader.Controls.Add(Me.lblSendTypeDetail)
        Me.pnlHeader.Controls.Add(Me.lblNecessary)
        Me.pnlHeader.Location = New System.Drawing.Point(0, 0)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(600, 104)
        Me.pnlHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlHeader.TabIndex = 3
        '
        'lblGroupAbbrNo
        '
        Me.lblGroupAbbrNo.Location = New System.Drawing.Point(8, 8)
        Me.lblGroupAbbrNo.Name = "lblGroupAbbrNo"
        Me.lblGroupAbbrNo.Size = New System.Drawing.Size(136, 20)
        Me.lblGroupAbbrNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblGroupAbbrNo.Text = "グループ番号:"
        Me.lblGroupAbbrNo.TabIndex = 4
        '
        'txtGroupAbbrNo
        '
        Me.txtGroupAbbrNo.Location = New System.Drawing.Point(148, 8)
        Me.txtGroupAbbrNo.Name = "txtGroupAbbrNo"
        Me.txtGroupAbbrNo.Size = New System.Drawing.Size(80, 20)
        Me.txtGroupAbbrNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtGroupAbbrNo.TabIndex = 5
        '
        'lblName_Acs
        '
        Me.lblName_Acs.Location = New System.Drawing.Point(8, 36)
        Me.lblName_Acs.Name = "lblName_Acs"
        Me.lblName_Acs.Size = New System.Drawing.Size(136, 20)
        Me.lblName_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblName_Acs.Text = "名前:"
        Me.lblName_Acs.TabIndex = 6
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(148, 36)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(300, 20)
        Me.txtName.TabIndex = 7
        '
        'lblSendType
        '
        Me.lblSendType.Location = New System.Drawing.Point(8, 64)
        Me.lblSendType.Name = "lblSendType"
        Me.lblSendType.Size = New System.Drawing.Size(136, 20)
        Me.lblSendType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSendType.Text = "送信グループ:"
        Me.lblSendType.TabIndex = 8
        '
        'lblSendTypeDetail
        '
        Me.lblSendTypeDetail.Location = New System.Drawing.Point(148, 64)
        Me.lblSendTypeDetail.Name = "lblSendTypeDetail"
        Me.lblSendTypeDetail.Size = New System.Drawing.Size(300, 20)
        Me.lblSendTypeDetail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSendTypeDetail.TabIndex = 9
        '
        'lblNecessary
        '
        Me.lblNecessary.Location = New System.Drawing.Point(456, 84)
        Me.lblNecessary.Name = "lblNecessary"
        Me.lblNecessary.Size = New System.Drawing.Size(136, 16)
        Me.lblNecessary.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNecessary.Text = "AboutNecessary"
        Me.lblNecessary.TabIndex = 10
        '
        'lstAbbr
        '
        Me.lstAbbr.Location = New System.Drawing.Point(8, 140)
        Me.lstAbbr.Name = "lstAbbr"
        Me.lstAbbr.Size = New System.Drawing.Size(260, 244)
        Me.lstAbbr.View = System.Windows.Forms.View.Details
        Me.lstAbbr.FullRowSelect = True
        Me.lstAbbr.HideSelection = False
        Me.lstAbbr.TabIndex = 11
        '
        'pnlButton
        '
        Me.pnlButton.Controls.Add(Me.btnSelect_Acs)
        Me.pnlButton.Controls.Add(Me.btnUnselect_Acs)
        Me.pnlButton.Location = New System.Drawing.Point(272, 140)
        Me.pnlButton.Name = "pnlButton"
        Me.pnlButton.Size = New System.Drawing.Size(56, 244)
        Me.pnlButton.TabIndex = 12
        '
        'btnSelect_Acs
        '
        Me.btnSelect_Acs.Location = New System.Drawing.Point(4, 60)
        Me.btnSelect_Acs.Name = "btnSelect_Acs"
        Me.btnSelect_Acs.Size = New System.Drawing.Size(48, 24)
        Me.btnSelect_Acs.Text = ">>"
        Me.btnSelect_Acs.TabIndex = 13
        '
        'btnUnselect_Acs
        '
        Me.btnUnselect_Acs.Location = New System.Drawing.Point(4, 96)
        Me.btnUnselect_Acs.Name = "btnUnselect_Acs"
        Me.btnUnselect_Acs.Size = New System.Drawing.Size(48, 24)
        Me.btnUnselect_Acs.Text = "<<"
        Me.btnUnselect_Acs.TabIndex = 14
        '
        'lstMember
        '
        Me.lstMember.Location = New System.Drawing.Point(332, 140)
        Me.lstMember.Name = "lstMember"
        Me.lstMember.Size = New System.Drawing.Size(260, 244)
        Me.lstMember.View = System.Windows.Forms.View.Details
        Me.lstMember.FullRowSelect = True
        Me.lstMember.HideSelection = False
        Me.lstMember.TabIndex = 15
        '
        'pnlButtons_No
        '
        Me.pnlButtons_No.Controls.Add(Me.lnkHelp)
        Me.pnlButtons_No.Controls.Add(Me.btnOK)
        Me.pnlButtons_No.Controls.Add(Me.btnCancel)
        Me.pnlButtons_No.Location = New System.Drawing.Point(0, 396)
        Me.pnlButtons_No.Name = "pnlButtons_No"
        Me.pnlButtons_No.Size = New System.Drawing.Size(600, 44)
        Me.pnlButtons_No.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlButtons_No.TabIndex = 16
        '
        'lnkHelp
        '
        Me.lnkHelp.Location = New System.Drawing.Point(12, 14)
        Me.lnkHelp.Name = "lnkHelp"
        Me.lnkHelp.Size = New System.Drawing.Size(80, 16)
        Me.lnkHelp.Text = "ヘルプ"
        Me.lnkHelp.TabIndex = 17
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(420, 10)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 24)
        Me.btnOK.Text = "OK"
        Me.btnOK.TabIndex = 18
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(508, 10)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 24)
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.TabIndex = 19
        '
        'FSingleEdit
        '
        Me.Controls.Add(Me.pnlTitle)
        Me.Controls.Add(Me.pnlHeader)
        Me.Controls.Add(Me.lstAbbr)
        Me.Controls.Add(Me.pnlButton)
        Me.Controls.Add(Me.lstMember)
        Me.Controls.Add(Me.pnlButtons_No)
        Me.Name = "FSingleEdit"
        Me.ClientSize = New System.Drawing.Size(600, 440)
        Me.pnlTitle.ResumeLayout(False)
        Me.pnlHeader.ResumeLayout(False)
        Me.pnlButton.ResumeLayout(False)
        Me.pnlButtons_No.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
