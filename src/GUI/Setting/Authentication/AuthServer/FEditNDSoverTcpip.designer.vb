Namespace GUI.Setting.Authentication.AuthServer
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FEditNDSoverTcpip
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents lblNumber As System.Windows.Forms.Label
    Friend WithEvents lblMailNo As System.Windows.Forms.Label
    Friend WithEvents hlpHelp As System.Windows.Forms.HelpProvider
    Friend WithEvents pnlButtons As System.Windows.Forms.Panel
    Friend WithEvents lblNecessary As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents lnkHelp As System.Windows.Forms.LinkLabel
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents ttlToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents grpInfo As System.Windows.Forms.GroupBox
    Friend WithEvents txtContext As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
    Friend WithEvents lblContext_Acs As System.Windows.Forms.Label
    Friend WithEvents txtTree As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
    Friend WithEvents lblTree_Acs As System.Windows.Forms.Label
    Friend WithEvents txtServerName As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
    Friend WithEvents lblServerName_Acs As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.txtServerName = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText()
        Me.lblServerName_Acs = New System.Windows.Forms.Label()
        Me.grpInfo = New System.Windows.Forms.GroupBox()
        Me.txtContext = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText()
        Me.lblContext_Acs = New System.Windows.Forms.Label()
        Me.txtTree = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText()
        Me.lblTree_Acs = New System.Windows.Forms.Label()
        Me.lblNumber = New System.Windows.Forms.Label()
        Me.lblMailNo = New System.Windows.Forms.Label()
        Me.hlpHelp = New System.Windows.Forms.HelpProvider()
        Me.pnlButtons = New System.Windows.Forms.Panel()
        Me.lblNecessary = New System.Windows.Forms.Label()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.lnkHelp = New System.Windows.Forms.LinkLabel()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.ttlToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlMain.SuspendLayout()
        Me.grpInfo.SuspendLayout()
        Me.pnlButtons.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.txtServerName)
        Me.pnlMain.Controls.Add(Me.lblServerName_Acs)
        Me.pnlMain.Controls.Add(Me.grpInfo)
        Me.pnlMain.Controls.Add(Me.lblNumber)
        Me.pnlMain.Controls.Add(Me.lblMailNo)
        Me.pnlMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMain.Location = New System.Drawing.Point(0, 0)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(472, 285)
        Me.pnlMain.TabIndex = 0
        '
        'txtServerName
        '
        Me.txtServerName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtServerName.Location = New System.Drawing.Point(168, 44)
        Me.txtServerName.MaxLength = 32767
        Me.txtServerName.Name = "txtServerName"
        Me.txtServerName.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtServerName.Size = New System.Drawing.Size(292, 20)
        Me.txtServerName.SupplementText = "Label1"
        Me.txtServerName.TabIndex = 3
        Me.txtServerName.TextReadOnly = False
        '
        'lblServerName_Acs
        '
        Me.lblServerName_Acs.Location = New System.Drawing.Point(20, 46)
        Me.lblServerName_Acs.Name = "lblServerName_Acs"
        Me.lblServerName_Acs.Size = New System.Drawing.Size(144, 26)
        Me.lblServerName_Acs.TabIndex = 2
        Me.lblServerName_Acs.Text = "外部サーバー名:"
        '
        'grpInfo
        '
        Me.grpInfo.Controls.Add(Me.txtContext)
        Me.grpInfo.Controls.Add(Me.lblContext_Acs)
        Me.grpInfo.Controls.Add(Me.txtTree)
        Me.grpInfo.Controls.Add(Me.lblTree_Acs)
        Me.grpInfo.Location = New System.Drawing.Point(12, 80)
        Me.grpInfo.Name = "grpInfo"
        Me.grpInfo.Size = New System.Drawing.Size(448, 192)
        Me.grpInfo.TabIndex = 4
        Me.grpInfo.TabStop = False
        Me.grpInfo.Text = "NDS over TCP/IP設定"
        '
        'txtContext
        '
        Me.txtContext.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtContext.Location = New System.Drawing.Point(156, 60)
        Me.txtContext.MaxLength = 32767
        Me.txtContext.Name = "txtContext"
        Me.txtContext.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtContext.Size = New System.Drawing.Size(284, 20)
        Me.txtContext.SupplementText = "Label1"
        Me.txtContext.TabIndex = 3
        Me.txtContext.TextReadOnly = False
        '
        'lblContext_Acs
        '
        Me.lblContext_Acs.Location = New System.Drawing.Point(12, 60)
        Me.lblContext_Acs.Name = "lblContext_Acs"
        Me.lblContext_Acs.Size = New System.Drawing.Size(140, 20)
        Me.lblContext_Acs.TabIndex = 2
        Me.lblContext_Acs.Text = "コンテキスト名:"
        Me.lblContext_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTree
        '
        Me.txtTree.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTree.Location = New System.Drawing.Point(156, 32)
        Me.txtTree.MaxLength = 32767
        Me.txtTree.Name = "txtTree"
        Me.txtTree.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtTree.Size = New System.Drawing.Size(284, 20)
        Me.txtTree.SupplementText = "Label1"
        Me.txtTree.TabIndex = 1
        Me.txtTree.TextReadOnly = False
        '
        'lblTree_Acs
        '
        Me.lblTree_Acs.Location = New System.Drawing.Point(10, 32)
        Me.lblTree_Acs.Name = "lblTree_Acs"
        Me.lblTree_Acs.Size = New System.Drawing.Size(142, 20)
        Me.lblTree_Acs.TabIndex = 0
        Me.lblTree_Acs.Text = "ツリー名:"
        Me.lblTree_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNumber
        '
        Me.lblNumber.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNumber.Location = New System.Drawing.Point(168, 16)
        Me.lblNumber.Name = "lblNumber"
        Me.lblNumber.Size = New System.Drawing.Size(100, 20)
        Me.lblNumber.TabIndex = 1
        Me.lblNumber.Text = "1"
        Me.lblNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMailNo
        '
        Me.lblMailNo.Location = New System.Drawing.Point(20, 16)
        Me.lblMailNo.Name = "lblMailNo"
        Me.lblMailNo.Size = New System.Drawing.Size(144, 20)
        Me.lblMailNo.TabIndex = 0
        Me.lblMailNo.Text = "No."
        Me.lblMailNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlButtons
        '
        Me.pnlButtons.Controls.Add(Me.lblNecessary)
        Me.pnlButtons.Controls.Add(Me.btnOK)
        Me.pnlButtons.Controls.Add(Me.lnkHelp)
        Me.pnlButtons.Controls.Add(Me.btnCancel)
        Me.pnlButtons.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlButtons.Location = New System.Drawing.Point(0, 285)
        Me.pnlButtons.Name = "pnlButtons"
        Me.pnlButtons.Size = New System.Drawing.Size(472, 48)
        Me.pnlButtons.TabIndex = 1
        '
        'lblNecessary
        '
        Me.lblNecessary.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNecessary.Location = New System.Drawing.Point(108, 12)
        Me.lblNecessary.Name = "lblNecessary"
        Me.lblNecessary.Size = New System.Drawing.Size(116, 28)
        Me.lblNecessary.TabIndex = 3
        Me.lblNecessary.Tag = "40689"
        Me.lblNecessary.Text = "必須:*"
        Me.lblNecessary.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(236, 12)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(108, 26)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Tag = "02274"
        Me.btnOK.Text = "OK"
        '
        'lnkHelp
        '
        Me.lnkHelp.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lnkHelp.BackColor = System.Drawing.Color.Transparent
        Me.lnkHelp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lnkHelp.Location = New System.Drawing.Point(12, 12)
        Me.lnkHelp.Name = "lnkHelp"
        Me.lnkHelp.Size = New System.Drawing.Size(88, 28)
        Me.lnkHelp.TabIndex = 2
        Me.lnkHelp.TabStop = True
        Me.lnkHelp.Tag = "02611"
        Me.lnkHelp.Text = "ヘルプ(F1)"
        Me.lnkHelp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(352, 12)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(108, 26)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Tag = "02124"
        Me.btnCancel.Text = "キャンセル"
        '
        'FEditNDSoverTcpip
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(472, 333)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.pnlButtons)
        Me.hlpHelp.SetHelpKeyword(Me, "/data/PSDA_ExternalServerSet.html#NDS")
        Me.hlpHelp.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Name = "FEditNDSoverTcpip"
        Me.hlpHelp.SetShowHelp(Me, True)
        Me.Text = "FEditNDSoverTcpip"
        Me.pnlMain.ResumeLayout(False)
        Me.grpInfo.ResumeLayout(False)
        Me.pnlButtons.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
