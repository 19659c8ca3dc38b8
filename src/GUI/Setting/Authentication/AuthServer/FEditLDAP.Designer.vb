Namespace GUI.Setting.Authentication.AuthServer
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FEditLDAP
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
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
    Friend WithEvents txtSearchAttribute As UserComponent.PsaInputText
    Friend WithEvents lblSearchAttribute_Acs As System.Windows.Forms.Label
    Friend WithEvents lblAuthMethod_Acs As System.Windows.Forms.Label
    Friend WithEvents cmbAuthMethod As System.Windows.Forms.ComboBox
    Friend WithEvents chkSslOn_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents txtSearchBase As UserComponent.PsaInputText
    Friend WithEvents lblSearchBase_Acs As System.Windows.Forms.Label
    Friend WithEvents txtTimeOut As UserComponent.PsaInputText
    Friend WithEvents lblTimeOut_Acs As System.Windows.Forms.Label
    Friend WithEvents txtSslPortNumber As UserComponent.PsaInputText
    Friend WithEvents lblSslPortNumber_Acs As System.Windows.Forms.Label
    Friend WithEvents txtPortNumber As UserComponent.PsaInputText
    Friend WithEvents lblPortNumber_Acs As System.Windows.Forms.Label
    Friend WithEvents txtHost As UserComponent.PsaInputText
    Friend WithEvents lblHost_Acs As System.Windows.Forms.Label
    Friend WithEvents txtServerName As UserComponent.PsaInputText
    Friend WithEvents lblServerName_Acs As System.Windows.Forms.Label

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.txtServerName = New UserComponent.PsaInputText()
        Me.lblServerName_Acs = New System.Windows.Forms.Label()
        Me.grpInfo = New System.Windows.Forms.GroupBox()
        Me.txtSearchAttribute = New UserComponent.PsaInputText()
        Me.lblSearchAttribute_Acs = New System.Windows.Forms.Label()
        Me.lblAuthMethod_Acs = New System.Windows.Forms.Label()
        Me.cmbAuthMethod = New System.Windows.Forms.ComboBox()
        Me.chkSslOn_Acs = New System.Windows.Forms.CheckBox()
        Me.txtSearchBase = New UserComponent.PsaInputText()
        Me.lblSearchBase_Acs = New System.Windows.Forms.Label()
        Me.txtTimeOut = New UserComponent.PsaInputText()
        Me.lblTimeOut_Acs = New System.Windows.Forms.Label()
        Me.txtSslPortNumber = New UserComponent.PsaInputText()
        Me.lblSslPortNumber_Acs = New System.Windows.Forms.Label()
        Me.txtPortNumber = New UserComponent.PsaInputText()
        Me.lblPortNumber_Acs = New System.Windows.Forms.Label()
        Me.txtHost = New UserComponent.PsaInputText()
        Me.lblHost_Acs = New System.Windows.Forms.Label()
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
        Me.pnlMain.Size = New System.Drawing.Size(592, 358)
        Me.pnlMain.TabIndex = 0
        '
        'txtServerName
        '
        Me.txtServerName.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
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
        Me.grpInfo.Controls.Add(Me.txtSearchAttribute)
        Me.grpInfo.Controls.Add(Me.lblSearchAttribute_Acs)
        Me.grpInfo.Controls.Add(Me.lblAuthMethod_Acs)
        Me.grpInfo.Controls.Add(Me.cmbAuthMethod)
        Me.grpInfo.Controls.Add(Me.chkSslOn_Acs)
        Me.grpInfo.Controls.Add(Me.txtSearchBase)
        Me.grpInfo.Controls.Add(Me.lblSearchBase_Acs)
        Me.grpInfo.Controls.Add(Me.txtTimeOut)
        Me.grpInfo.Controls.Add(Me.lblTimeOut_Acs)
        Me.grpInfo.Controls.Add(Me.txtSslPortNumber)
        Me.grpInfo.Controls.Add(Me.lblSslPortNumber_Acs)
        Me.grpInfo.Controls.Add(Me.txtPortNumber)
        Me.grpInfo.Controls.Add(Me.lblPortNumber_Acs)
        Me.grpInfo.Controls.Add(Me.txtHost)
        Me.grpInfo.Controls.Add(Me.lblHost_Acs)
        Me.grpInfo.Location = New System.Drawing.Point(12, 80)
        Me.grpInfo.Name = "grpInfo"
        Me.grpInfo.Size = New System.Drawing.Size(568, 264)
        Me.grpInfo.TabIndex = 4
        Me.grpInfo.TabStop = False
        Me.grpInfo.Text = "LDAP設定"
        '
        'txtSearchAttribute
        '
        Me.txtSearchAttribute.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.txtSearchAttribute.Location = New System.Drawing.Point(156, 220)
        Me.txtSearchAttribute.MaxLength = 32767
        Me.txtSearchAttribute.Name = "txtSearchAttribute"
        Me.txtSearchAttribute.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtSearchAttribute.Size = New System.Drawing.Size(396, 20)
        Me.txtSearchAttribute.SupplementText = "Label1"
        Me.txtSearchAttribute.TabIndex = 14
        Me.txtSearchAttribute.TextReadOnly = False
        '
        'lblSearchAttribute_Acs
        '
        Me.lblSearchAttribute_Acs.Location = New System.Drawing.Point(12, 216)
        Me.lblSearchAttribute_Acs.Name = "lblSearchAttribute_Acs"
        Me.lblSearchAttribute_Acs.Size = New System.Drawing.Size(140, 28)
        Me.lblSearchAttribute_Acs.TabIndex = 13
        Me.lblSearchAttribute_Acs.Text = "検索属性:"
        Me.lblSearchAttribute_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAuthMethod_Acs
        '
        Me.lblAuthMethod_Acs.Location = New System.Drawing.Point(12, 132)
        Me.lblAuthMethod_Acs.Name = "lblAuthMethod_Acs"
        Me.lblAuthMethod_Acs.Size = New System.Drawing.Size(140, 28)
        Me.lblAuthMethod_Acs.TabIndex = 7
        Me.lblAuthMethod_Acs.Text = "認証方式:"
        Me.lblAuthMethod_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbAuthMethod
        '
        Me.cmbAuthMethod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAuthMethod.Location = New System.Drawing.Point(156, 136)
        Me.cmbAuthMethod.Name = "cmbAuthMethod"
        Me.cmbAuthMethod.Size = New System.Drawing.Size(216, 20)
        Me.cmbAuthMethod.TabIndex = 8
        '
        'chkSslOn_Acs
        '
        Me.chkSslOn_Acs.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.chkSslOn_Acs.Location = New System.Drawing.Point(156, 52)
        Me.chkSslOn_Acs.Name = "chkSslOn_Acs"
        Me.chkSslOn_Acs.Size = New System.Drawing.Size(396, 20)
        Me.chkSslOn_Acs.TabIndex = 2
        Me.chkSslOn_Acs.Text = "SSL ON"
        '
        'txtSearchBase
        '
        Me.txtSearchBase.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.txtSearchBase.Location = New System.Drawing.Point(156, 192)
        Me.txtSearchBase.MaxLength = 32767
        Me.txtSearchBase.Name = "txtSearchBase"
        Me.txtSearchBase.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtSearchBase.Size = New System.Drawing.Size(396, 20)
        Me.txtSearchBase.SupplementText = "Label1"
        Me.txtSearchBase.TabIndex = 12
        Me.txtSearchBase.TextReadOnly = False
        '
        'lblSearchBase_Acs
        '
        Me.lblSearchBase_Acs.Location = New System.Drawing.Point(12, 188)
        Me.lblSearchBase_Acs.Name = "lblSearchBase_Acs"
        Me.lblSearchBase_Acs.Size = New System.Drawing.Size(140, 28)
        Me.lblSearchBase_Acs.TabIndex = 11
        Me.lblSearchBase_Acs.Text = "検索ベース:"
        Me.lblSearchBase_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTimeOut
        '
        Me.txtTimeOut.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.txtTimeOut.Location = New System.Drawing.Point(156, 164)
        Me.txtTimeOut.MaxLength = 32767
        Me.txtTimeOut.Name = "txtTimeOut"
        Me.txtTimeOut.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtTimeOut.Size = New System.Drawing.Size(280, 20)
        Me.txtTimeOut.SupplementText = "Label1"
        Me.txtTimeOut.TabIndex = 10
        Me.txtTimeOut.TextReadOnly = False
        '
        'lblTimeOut_Acs
        '
        Me.lblTimeOut_Acs.Location = New System.Drawing.Point(12, 160)
        Me.lblTimeOut_Acs.Name = "lblTimeOut_Acs"
        Me.lblTimeOut_Acs.Size = New System.Drawing.Size(140, 28)
        Me.lblTimeOut_Acs.TabIndex = 9
        Me.lblTimeOut_Acs.Text = "タイムアウト:"
        Me.lblTimeOut_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSslPortNumber
        '
        Me.txtSslPortNumber.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.txtSslPortNumber.Location = New System.Drawing.Point(156, 108)
        Me.txtSslPortNumber.MaxLength = 32767
        Me.txtSslPortNumber.Name = "txtSslPortNumber"
        Me.txtSslPortNumber.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtSslPortNumber.Size = New System.Drawing.Size(280, 20)
        Me.txtSslPortNumber.SupplementText = "Label1"
        Me.txtSslPortNumber.TabIndex = 6
        Me.txtSslPortNumber.TextReadOnly = False
        '
        'lblSslPortNumber_Acs
        '
        Me.lblSslPortNumber_Acs.Location = New System.Drawing.Point(12, 104)
        Me.lblSslPortNumber_Acs.Name = "lblSslPortNumber_Acs"
        Me.lblSslPortNumber_Acs.Size = New System.Drawing.Size(140, 28)
        Me.lblSslPortNumber_Acs.TabIndex = 5
        Me.lblSslPortNumber_Acs.Text = "SSLポート番号:"
        Me.lblSslPortNumber_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPortNumber
        '
        Me.txtPortNumber.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.txtPortNumber.Location = New System.Drawing.Point(156, 80)
        Me.txtPortNumber.MaxLength = 32767
        Me.txtPortNumber.Name = "txtPortNumber"
        Me.txtPortNumber.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtPortNumber.Size = New System.Drawing.Size(280, 20)
        Me.txtPortNumber.SupplementText = "Label1"
        Me.txtPortNumber.TabIndex = 4
        Me.txtPortNumber.TextReadOnly = False
        '
        'lblPortNumber_Acs
        '
        Me.lblPortNumber_Acs.Location = New System.Drawing.Point(12, 76)
        Me.lblPortNumber_Acs.Name = "lblPortNumber_Acs"
        Me.lblPortNumber_Acs.Size = New System.Drawing.Size(140, 28)
        Me.lblPortNumber_Acs.TabIndex = 3
        Me.lblPortNumber_Acs.Text = "ポート番号:"
        Me.lblPortNumber_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtHost
        '
        Me.txtHost.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.txtHost.Location = New System.Drawing.Point(156, 24)
        Me.txtHost.MaxLength = 32767
        Me.txtHost.Name = "txtHost"
        Me.txtHost.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtHost.Size = New System.Drawing.Size(396, 20)
        Me.txtHost.SupplementText = "Label1"
        Me.txtHost.TabIndex = 1
        Me.txtHost.TextReadOnly = False
        '
        'lblHost_Acs
        '
        Me.lblHost_Acs.Location = New System.Drawing.Point(12, 20)
        Me.lblHost_Acs.Name = "lblHost_Acs"
        Me.lblHost_Acs.Size = New System.Drawing.Size(140, 28)
        Me.lblHost_Acs.TabIndex = 0
        Me.lblHost_Acs.Text = "サーバアドレス:"
        Me.lblHost_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.pnlButtons.Location = New System.Drawing.Point(0, 358)
        Me.pnlButtons.Name = "pnlButtons"
        Me.pnlButtons.Size = New System.Drawing.Size(592, 48)
        Me.pnlButtons.TabIndex = 1
        '
        'lblNecessary
        '
        Me.lblNecessary.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblNecessary.Location = New System.Drawing.Point(108, 12)
        Me.lblNecessary.Name = "lblNecessary"
        Me.lblNecessary.Size = New System.Drawing.Size(224, 28)
        Me.lblNecessary.TabIndex = 3
        Me.lblNecessary.Tag = "40689"
        Me.lblNecessary.Text = "必須:*"
        Me.lblNecessary.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnOK
        '
        Me.btnOK.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.btnOK.Location = New System.Drawing.Point(356, 12)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(108, 26)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Tag = "02274"
        Me.btnOK.Text = "OK"
        '
        'lnkHelp
        '
        Me.lnkHelp.BackColor = System.Drawing.Color.Transparent
        Me.lnkHelp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lnkHelp.Location = New System.Drawing.Point(16, 12)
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
        Me.btnCancel.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.btnCancel.Location = New System.Drawing.Point(472, 12)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(108, 26)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Tag = "02124"
        Me.btnCancel.Text = "キャンセル"
        '
        'FEditLDAP
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(592, 406)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.pnlButtons)
        Me.hlpHelp.SetHelpKeyword(Me, "/data/PSDA_ExternalServerSet.html#LDAP")
        Me.hlpHelp.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Name = "FEditLDAP"
        Me.hlpHelp.SetShowHelp(Me, True)
        Me.Text = "FEditLDAP"
        Me.pnlMain.ResumeLayout(False)
        Me.grpInfo.ResumeLayout(False)
        Me.pnlButtons.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
