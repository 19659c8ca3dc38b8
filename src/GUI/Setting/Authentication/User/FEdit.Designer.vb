Namespace GUI.Setting.Authentication.User
Partial Class FEdit
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FEdit))
        Me.lblUserName_Acs = New System.Windows.Forms.Label()
        Me.tbFuncLimit = New System.Windows.Forms.TabControl()
        Me.tabBasicInformation = New System.Windows.Forms.TabPage()
        Me.clbEnabled = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Authentication.UserControl.UCtlCheckList()
        Me.lblSetPerFunc = New System.Windows.Forms.Label()
        Me.tabAu101 = New System.Windows.Forms.TabPage()
        Me.btnDeleteAu101 = New System.Windows.Forms.Button()
        Me.btnLoadAu101 = New System.Windows.Forms.Button()
        Me.lblLoadResultAu101 = New System.Windows.Forms.Label()
        Me.lblLoadAu101 = New System.Windows.Forms.Label()
        Me.tabReference = New System.Windows.Forms.TabPage()
        Me.ctlRefer = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Authentication.UserControl.UCtlReferSetting()
        Me.tabNumberLimit = New System.Windows.Forms.TabPage()
        Me.ctlBoxLimit = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Authentication.UserControl.UCtlLimitSettingNum()
        Me.tabCounterLimit = New System.Windows.Forms.TabPage()
        Me.ctlLimit = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Authentication.UserControl.UCtlLimitSettingAll()
        Me.tabICAuth = New System.Windows.Forms.TabPage()
        Me.txtInput = New System.Windows.Forms.TextBox()
        Me.btnICDelete = New System.Windows.Forms.Button()
        Me.btnICLoad = New System.Windows.Forms.Button()
        Me.lblDecade = New System.Windows.Forms.Label()
        Me.rdoICInput_asc = New System.Windows.Forms.RadioButton()
        Me.lblICLoadResult = New System.Windows.Forms.Label()
        Me.lblICTypeResult = New System.Windows.Forms.Label()
        Me.lblCardID = New System.Windows.Forms.Label()
        Me.lblICLoad = New System.Windows.Forms.Label()
        Me.lblICType = New System.Windows.Forms.Label()
        Me.rdoICLoad_asc = New System.Windows.Forms.RadioButton()
        Me.txtCardID = New System.Windows.Forms.TextBox()
        Me.tabIcon = New System.Windows.Forms.TabPage()
        Me.btnIconSet_AcsD = New System.Windows.Forms.Button()
        Me.pctIcon = New System.Windows.Forms.PictureBox()
        Me.lblIcon_Acs = New System.Windows.Forms.Label()
        Me.tabAu102 = New System.Windows.Forms.TabPage()
        Me.btnDeleteAu102 = New System.Windows.Forms.Button()
        Me.btnLoadAu102 = New System.Windows.Forms.Button()
        Me.lblLoadResultAu102 = New System.Windows.Forms.Label()
        Me.lblLoadAu102 = New System.Windows.Forms.Label()
        Me.tabEnabled = New System.Windows.Forms.TabPage()
        Me.ctlEnabled = New System.Windows.Forms.CheckBox()
        Me.lblEnableColorSend = New System.Windows.Forms.Label()
        Me.lblEnableSend = New System.Windows.Forms.Label()
        Me.lblEnableMonoPrint = New System.Windows.Forms.Label()
        Me.lblEnableColorPrint = New System.Windows.Forms.Label()
        Me.lblEnablePrint = New System.Windows.Forms.Label()
        Me.cmbEnableColorSend = New System.Windows.Forms.ComboBox()
        Me.cmbEnableMonoPrint = New System.Windows.Forms.ComboBox()
        Me.cmbEnableColorPrint = New System.Windows.Forms.ComboBox()
        Me.hlpUserEdit = New System.Windows.Forms.HelpProvider()
        Me.pnlFooter = New System.Windows.Forms.Panel()
        Me.lblNecessary = New System.Windows.Forms.Label()
        Me.lnkHelp = New System.Windows.Forms.LinkLabel()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.ttpUserEdit = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblServerName = New System.Windows.Forms.Label()
        Me.txtServerName = New System.Windows.Forms.Label()
        Me.txtDispUserName = New System.Windows.Forms.Label()
        Me.cmbTrackName = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Authentication.UserControl.UCtlListSelect()
        Me.txtMailAddress = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Authentication.UserControl.UCtlInputText()
        Me.txtPassword = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Authentication.UserControl.UCtlInputText()
        Me.txtName = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText()
        Me.tbFuncLimit.SuspendLayout()
        Me.tabBasicInformation.SuspendLayout()
        Me.tabAu101.SuspendLayout()
        Me.tabReference.SuspendLayout()
        Me.tabNumberLimit.SuspendLayout()
        Me.tabCounterLimit.SuspendLayout()
        Me.tabICAuth.SuspendLayout()
        Me.tabIcon.SuspendLayout()
        CType(Me.pctIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabAu102.SuspendLayout()
        Me.tabEnabled.SuspendLayout()
        Me.pnlFooter.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblUserName_Acs
        '
        Me.lblUserName_Acs.Location = New System.Drawing.Point(8, 32)
        Me.lblUserName_Acs.Name = "lblUserName_Acs"
        Me.lblUserName_Acs.Size = New System.Drawing.Size(212, 20)
        Me.lblUserName_Acs.TabIndex = 2
        Me.lblUserName_Acs.Tag = "02663"
        Me.lblUserName_Acs.Text = "ユーザ名:"
        Me.lblUserName_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbFuncLimit
        '
        Me.tbFuncLimit.Controls.Add(Me.tabBasicInformation)
        Me.tbFuncLimit.Controls.Add(Me.tabAu101)
        Me.tbFuncLimit.Controls.Add(Me.tabReference)
        Me.tbFuncLimit.Controls.Add(Me.tabNumberLimit)
        Me.tbFuncLimit.Controls.Add(Me.tabCounterLimit)
        Me.tbFuncLimit.Controls.Add(Me.tabICAuth)
        Me.tbFuncLimit.Controls.Add(Me.tabIcon)
        Me.tbFuncLimit.Controls.Add(Me.tabAu102)
        Me.tbFuncLimit.Controls.Add(Me.tabEnabled)
        Me.tbFuncLimit.Location = New System.Drawing.Point(8, 128)
        Me.tbFuncLimit.Name = "tbFuncLimit"
        Me.tbFuncLimit.SelectedIndex = 0
        Me.tbFuncLimit.Size = New System.Drawing.Size(576, 228)
        Me.tbFuncLimit.TabIndex = 7
        '
        'tabBasicInformation
        '
        Me.tabBasicInformation.Controls.Add(Me.clbEnabled)
        Me.tabBasicInformation.Controls.Add(Me.lblSetPerFunc)
        Me.tabBasicInformation.Location = New System.Drawing.Point(4, 21)
        Me.tabBasicInformation.Name = "tabBasicInformation"
        Me.tabBasicInformation.Size = New System.Drawing.Size(568, 203)
        Me.tabBasicInformation.TabIndex = 1
        Me.tabBasicInformation.Tag = "02747"
        Me.tabBasicInformation.Text = "機能制限"
        Me.tabBasicInformation.UseVisualStyleBackColor = True
        '
        'clbEnabled
        '
        Me.clbEnabled.Location = New System.Drawing.Point(179, 8)
        Me.clbEnabled.Name = "clbEnabled"
        Me.clbEnabled.Size = New System.Drawing.Size(385, 188)
        Me.clbEnabled.TabIndex = 1
        '
        'lblSetPerFunc
        '
        Me.lblSetPerFunc.Location = New System.Drawing.Point(4, 8)
        Me.lblSetPerFunc.Name = "lblSetPerFunc"
        Me.lblSetPerFunc.Size = New System.Drawing.Size(150, 45)
        Me.lblSetPerFunc.TabIndex = 0
        Me.lblSetPerFunc.Tag = ""
        Me.lblSetPerFunc.Text = "機能ごとの許可設定："
        '
        'tabAu101
        '
        Me.tabAu101.Controls.Add(Me.btnDeleteAu101)
        Me.tabAu101.Controls.Add(Me.btnLoadAu101)
        Me.tabAu101.Controls.Add(Me.lblLoadResultAu101)
        Me.tabAu101.Controls.Add(Me.lblLoadAu101)
        Me.tabAu101.Location = New System.Drawing.Point(4, 21)
        Me.tabAu101.Name = "tabAu101"
        Me.tabAu101.Size = New System.Drawing.Size(568, 203)
        Me.tabAu101.TabIndex = 5
        Me.tabAu101.Text = "AU-101"
        Me.tabAu101.UseVisualStyleBackColor = True
        '
        'btnDeleteAu101
        '
        Me.btnDeleteAu101.Image = CType(resources.GetObject("btnDeleteAu101.Image"), System.Drawing.Image)
        Me.btnDeleteAu101.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDeleteAu101.Location = New System.Drawing.Point(400, 66)
        Me.btnDeleteAu101.Name = "btnDeleteAu101"
        Me.btnDeleteAu101.Size = New System.Drawing.Size(156, 36)
        Me.btnDeleteAu101.TabIndex = 10
        Me.btnDeleteAu101.Text = "削除"
        '
        'btnLoadAu101
        '
        Me.btnLoadAu101.Image = CType(resources.GetObject("btnLoadAu101.Image"), System.Drawing.Image)
        Me.btnLoadAu101.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLoadAu101.Location = New System.Drawing.Point(400, 24)
        Me.btnLoadAu101.Name = "btnLoadAu101"
        Me.btnLoadAu101.Size = New System.Drawing.Size(156, 36)
        Me.btnLoadAu101.TabIndex = 9
        Me.btnLoadAu101.Text = "読込み"
        '
        'lblLoadResultAu101
        '
        Me.lblLoadResultAu101.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLoadResultAu101.Location = New System.Drawing.Point(188, 24)
        Me.lblLoadResultAu101.Name = "lblLoadResultAu101"
        Me.lblLoadResultAu101.Size = New System.Drawing.Size(205, 24)
        Me.lblLoadResultAu101.TabIndex = 8
        Me.lblLoadResultAu101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLoadAu101
        '
        Me.lblLoadAu101.Location = New System.Drawing.Point(16, 28)
        Me.lblLoadAu101.Name = "lblLoadAu101"
        Me.lblLoadAu101.Size = New System.Drawing.Size(168, 52)
        Me.lblLoadAu101.TabIndex = 7
        Me.lblLoadAu101.Text = "指静脈認証データ:"
        '
        'tabReference
        '
        Me.tabReference.Controls.Add(Me.ctlRefer)
        Me.tabReference.Location = New System.Drawing.Point(4, 21)
        Me.tabReference.Name = "tabReference"
        Me.tabReference.Size = New System.Drawing.Size(568, 203)
        Me.tabReference.TabIndex = 4
        Me.tabReference.Text = "参照許可設定"
        Me.tabReference.UseVisualStyleBackColor = True
        '
        'ctlRefer
        '
        Me.ctlRefer.LabelGroupSetting = "参照許可グループ"
        Me.ctlRefer.LabelLevelSetting = "参照許可レベル"
        Me.ctlRefer.Location = New System.Drawing.Point(4, 8)
        Me.ctlRefer.Name = "ctlRefer"
        Me.ctlRefer.Size = New System.Drawing.Size(560, 188)
        Me.ctlRefer.TabIndex = 0
        '
        'tabNumberLimit
        '
        Me.tabNumberLimit.Controls.Add(Me.ctlBoxLimit)
        Me.tabNumberLimit.Location = New System.Drawing.Point(4, 21)
        Me.tabNumberLimit.Name = "tabNumberLimit"
        Me.tabNumberLimit.Size = New System.Drawing.Size(568, 203)
        Me.tabNumberLimit.TabIndex = 3
        Me.tabNumberLimit.Text = "ボックス上限値"
        Me.tabNumberLimit.UseVisualStyleBackColor = True
        '
        'ctlBoxLimit
        '
        Me.ctlBoxLimit.LabelLimitSetting = "上限値設定"
        Me.ctlBoxLimit.Location = New System.Drawing.Point(8, 12)
        Me.ctlBoxLimit.Name = "ctlBoxLimit"
        Me.ctlBoxLimit.Size = New System.Drawing.Size(556, 168)
        Me.ctlBoxLimit.TabIndex = 0
        '
        'tabCounterLimit
        '
        Me.tabCounterLimit.Controls.Add(Me.ctlLimit)
        Me.tabCounterLimit.Location = New System.Drawing.Point(4, 21)
        Me.tabCounterLimit.Name = "tabCounterLimit"
        Me.tabCounterLimit.Size = New System.Drawing.Size(568, 203)
        Me.tabCounterLimit.TabIndex = 2
        Me.tabCounterLimit.Tag = "02137"
        Me.tabCounterLimit.Text = "カウンタ上限値"
        Me.tabCounterLimit.UseVisualStyleBackColor = True
        Me.tabCounterLimit.Visible = False
        '
        'ctlLimit
        '
        Me.ctlLimit.LabelCounterValue = "カウンタ値"
        Me.ctlLimit.LabelLimitSetting = "上限値設定"
        Me.ctlLimit.LabelLimitValue = "現在の上限値"
        Me.ctlLimit.Location = New System.Drawing.Point(8, 12)
        Me.ctlLimit.Name = "ctlLimit"
        Me.ctlLimit.Size = New System.Drawing.Size(556, 168)
        Me.ctlLimit.TabIndex = 1
        '
        'tabICAuth
        '
        Me.tabICAuth.Controls.Add(Me.txtInput)
        Me.tabICAuth.Controls.Add(Me.btnICDelete)
        Me.tabICAuth.Controls.Add(Me.btnICLoad)
        Me.tabICAuth.Controls.Add(Me.lblDecade)
        Me.tabICAuth.Controls.Add(Me.rdoICInput_asc)
        Me.tabICAuth.Controls.Add(Me.lblICLoadResult)
        Me.tabICAuth.Controls.Add(Me.lblICTypeResult)
        Me.tabICAuth.Controls.Add(Me.lblCardID)
        Me.tabICAuth.Controls.Add(Me.lblICLoad)
        Me.tabICAuth.Controls.Add(Me.lblICType)
        Me.tabICAuth.Controls.Add(Me.rdoICLoad_asc)
        Me.tabICAuth.Controls.Add(Me.txtCardID)
        Me.tabICAuth.Location = New System.Drawing.Point(4, 21)
        Me.tabICAuth.Name = "tabICAuth"
        Me.tabICAuth.Size = New System.Drawing.Size(568, 203)
        Me.tabICAuth.TabIndex = 6
        Me.tabICAuth.Text = "ICカード認証"
        Me.tabICAuth.UseVisualStyleBackColor = True
        '
        'txtInput
        '
        Me.txtInput.Location = New System.Drawing.Point(160, 144)
        Me.txtInput.MaxLength = 16
        Me.txtInput.Name = "txtInput"
        Me.txtInput.Size = New System.Drawing.Size(196, 19)
        Me.txtInput.TabIndex = 19
        '
        'btnICDelete
        '
        Me.btnICDelete.Location = New System.Drawing.Point(399, 112)
        Me.btnICDelete.Name = "btnICDelete"
        Me.btnICDelete.Size = New System.Drawing.Size(144, 29)
        Me.btnICDelete.TabIndex = 18
        Me.btnICDelete.Text = "削除（&D）"
        '
        'btnICLoad
        '
        Me.btnICLoad.Location = New System.Drawing.Point(399, 76)
        Me.btnICLoad.Name = "btnICLoad"
        Me.btnICLoad.Size = New System.Drawing.Size(144, 29)
        Me.btnICLoad.TabIndex = 17
        Me.btnICLoad.Text = "読取開始（&S）"
        '
        'lblDecade
        '
        Me.lblDecade.Location = New System.Drawing.Point(164, 168)
        Me.lblDecade.Name = "lblDecade"
        Me.lblDecade.Size = New System.Drawing.Size(334, 26)
        Me.lblDecade.TabIndex = 16
        Me.lblDecade.Text = "（8桁）"
        Me.lblDecade.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rdoICInput_asc
        '
        Me.rdoICInput_asc.Location = New System.Drawing.Point(138, 110)
        Me.rdoICInput_asc.Name = "rdoICInput_asc"
        Me.rdoICInput_asc.Size = New System.Drawing.Size(255, 26)
        Me.rdoICInput_asc.TabIndex = 14
        Me.rdoICInput_asc.Text = "カードIDを直接入力する"
        '
        'lblICLoadResult
        '
        Me.lblICLoadResult.Location = New System.Drawing.Point(140, 50)
        Me.lblICLoadResult.Name = "lblICLoadResult"
        Me.lblICLoadResult.Size = New System.Drawing.Size(218, 23)
        Me.lblICLoadResult.TabIndex = 12
        Me.lblICLoadResult.Text = "未登録"
        '
        'lblICTypeResult
        '
        Me.lblICTypeResult.Location = New System.Drawing.Point(140, 24)
        Me.lblICTypeResult.Name = "lblICTypeResult"
        Me.lblICTypeResult.Size = New System.Drawing.Size(218, 23)
        Me.lblICTypeResult.TabIndex = 11
        Me.lblICTypeResult.Text = "FeliCa"
        '
        'lblCardID
        '
        Me.lblCardID.Location = New System.Drawing.Point(8, 80)
        Me.lblCardID.Name = "lblCardID"
        Me.lblCardID.Size = New System.Drawing.Size(128, 24)
        Me.lblCardID.TabIndex = 10
        Me.lblCardID.Text = "カードID:"
        '
        'lblICLoad
        '
        Me.lblICLoad.Location = New System.Drawing.Point(8, 50)
        Me.lblICLoad.Name = "lblICLoad"
        Me.lblICLoad.Size = New System.Drawing.Size(128, 24)
        Me.lblICLoad.TabIndex = 9
        Me.lblICLoad.Text = "読取結果:"
        '
        'lblICType
        '
        Me.lblICType.Location = New System.Drawing.Point(8, 24)
        Me.lblICType.Name = "lblICType"
        Me.lblICType.Size = New System.Drawing.Size(128, 24)
        Me.lblICType.TabIndex = 8
        Me.lblICType.Text = "カードタイプ:"
        '
        'rdoICLoad_asc
        '
        Me.rdoICLoad_asc.Checked = True
        Me.rdoICLoad_asc.Location = New System.Drawing.Point(138, 80)
        Me.rdoICLoad_asc.Name = "rdoICLoad_asc"
        Me.rdoICLoad_asc.Size = New System.Drawing.Size(255, 26)
        Me.rdoICLoad_asc.TabIndex = 13
        Me.rdoICLoad_asc.TabStop = True
        Me.rdoICLoad_asc.Text = "カードリーダから認証情報を読込む"
        '
        'txtCardID
        '
        Me.txtCardID.Location = New System.Drawing.Point(138, 110)
        Me.txtCardID.Name = "txtCardID"
        Me.txtCardID.ReadOnly = True
        Me.txtCardID.Size = New System.Drawing.Size(218, 19)
        Me.txtCardID.TabIndex = 20
        '
        'tabIcon
        '
        Me.tabIcon.Controls.Add(Me.btnIconSet_AcsD)
        Me.tabIcon.Controls.Add(Me.pctIcon)
        Me.tabIcon.Controls.Add(Me.lblIcon_Acs)
        Me.tabIcon.Location = New System.Drawing.Point(4, 21)
        Me.tabIcon.Name = "tabIcon"
        Me.tabIcon.Padding = New System.Windows.Forms.Padding(3)
        Me.tabIcon.Size = New System.Drawing.Size(568, 203)
        Me.tabIcon.TabIndex = 7
        Me.tabIcon.Text = "アイコン"
        Me.tabIcon.UseVisualStyleBackColor = True
        '
        'btnIconSet_AcsD
        '
        Me.btnIconSet_AcsD.Location = New System.Drawing.Point(220, 20)
        Me.btnIconSet_AcsD.Name = "btnIconSet_AcsD"
        Me.btnIconSet_AcsD.Size = New System.Drawing.Size(108, 23)
        Me.btnIconSet_AcsD.TabIndex = 12
        Me.btnIconSet_AcsD.Text = "設定"
        '
        'pctIcon
        '
        Me.pctIcon.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pctIcon.Location = New System.Drawing.Point(190, 20)
        Me.pctIcon.Name = "pctIcon"
        Me.pctIcon.Size = New System.Drawing.Size(24, 24)
        Me.pctIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pctIcon.TabIndex = 13
        Me.pctIcon.TabStop = False
        '
        'lblIcon_Acs
        '
        Me.lblIcon_Acs.Location = New System.Drawing.Point(22, 23)
        Me.lblIcon_Acs.Name = "lblIcon_Acs"
        Me.lblIcon_Acs.Size = New System.Drawing.Size(164, 21)
        Me.lblIcon_Acs.TabIndex = 11
        Me.lblIcon_Acs.Text = "アイコン"
        Me.lblIcon_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tabAu102
        '
        Me.tabAu102.BackColor = System.Drawing.SystemColors.Control
        Me.tabAu102.Controls.Add(Me.btnDeleteAu102)
        Me.tabAu102.Controls.Add(Me.btnLoadAu102)
        Me.tabAu102.Controls.Add(Me.lblLoadResultAu102)
        Me.tabAu102.Controls.Add(Me.lblLoadAu102)
        Me.tabAu102.Location = New System.Drawing.Point(4, 21)
        Me.tabAu102.Name = "tabAu102"
        Me.tabAu102.Padding = New System.Windows.Forms.Padding(3)
        Me.tabAu102.Size = New System.Drawing.Size(568, 203)
        Me.tabAu102.TabIndex = 8
        Me.tabAu102.Text = "AU-102"
        Me.tabAu102.UseVisualStyleBackColor = True
        '
        'btnDeleteAu102
        '
        Me.btnDeleteAu102.Image = CType(resources.GetObject("btnDeleteAu102.Image"), System.Drawing.Image)
        Me.btnDeleteAu102.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDeleteAu102.Location = New System.Drawing.Point(400, 66)
        Me.btnDeleteAu102.Name = "btnDeleteAu102"
        Me.btnDeleteAu102.Size = New System.Drawing.Size(156, 36)
        Me.btnDeleteAu102.TabIndex = 14
        Me.btnDeleteAu102.Text = "削除"
        '
        'btnLoadAu102
        '
        Me.btnLoadAu102.Image = CType(resources.GetObject("btnLoadAu102.Image"), System.Drawing.Image)
        Me.btnLoadAu102.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLoadAu102.Location = New System.Drawing.Point(400, 24)
        Me.btnLoadAu102.Name = "btnLoadAu102"
        Me.btnLoadAu102.Size = New System.Drawing.Size(156, 36)
        Me.btnLoadAu102.TabIndex = 13
        Me.btnLoadAu102.Text = "読込み"
        '
        'lblLoadResultAu102
        '
        Me.lblLoadResultAu102.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLoadResultAu102.Location = New System.Drawing.Point(188, 24)
        Me.lblLoadResultAu102.Name = "lblLoadResultAu102"
        Me.lblLoadResultAu102.Size = New System.Drawing.Size(205, 24)
        Me.lblLoadResultAu102.TabIndex = 12
        Me.lblLoadResultAu102.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLoadAu102
        '
        Me.lblLoadAu102.Location = New System.Drawing.Point(16, 28)
        Me.lblLoadAu102.Name = "lblLoadAu102"
        Me.lblLoadAu102.Size = New System.Drawing.Size(168, 52)
        Me.lblLoadAu102.TabIndex = 11
        Me.lblLoadAu102.Text = "指静脈認証データ:"
        '
        'tabEnabled
        '
        Me.tabEnabled.Controls.Add(Me.ctlEnabled)
        Me.tabEnabled.Controls.Add(Me.lblEnableColorSend)
        Me.tabEnabled.Controls.Add(Me.lblEnableSend)
        Me.tabEnabled.Controls.Add(Me.lblEnableMonoPrint)
        Me.tabEnabled.Controls.Add(Me.lblEnableColorPrint)
        Me.tabEnabled.Controls.Add(Me.lblEnablePrint)
        Me.tabEnabled.Controls.Add(Me.cmbEnableColorSend)
        Me.tabEnabled.Controls.Add(Me.cmbEnableMonoPrint)
        Me.tabEnabled.Controls.Add(Me.cmbEnableColorPrint)
        Me.tabEnabled.Location = New System.Drawing.Point(4, 21)
        Me.tabEnabled.Name = "tabEnabled"
        Me.tabEnabled.Padding = New System.Windows.Forms.Padding(3)
        Me.tabEnabled.Size = New System.Drawing.Size(568, 203)
        Me.tabEnabled.TabIndex = 9
        Me.tabEnabled.Text = "出力許可"
        Me.tabEnabled.UseVisualStyleBackColor = True
        '
        'ctlEnabled
        '
        Me.ctlEnabled.Location = New System.Drawing.Point(6, 6)
        Me.ctlEnabled.Name = "ctlEnabled"
        Me.ctlEnabled.Size = New System.Drawing.Size(555, 23)
        Me.ctlEnabled.TabIndex = 8
        Me.ctlEnabled.Text = "編集する"
        Me.ctlEnabled.UseVisualStyleBackColor = True
        '
        'lblEnableColorSend
        '
        Me.lblEnableColorSend.Location = New System.Drawing.Point(47, 139)
        Me.lblEnableColorSend.Name = "lblEnableColorSend"
        Me.lblEnableColorSend.Size = New System.Drawing.Size(100, 23)
        Me.lblEnableColorSend.TabIndex = 7
        Me.lblEnableColorSend.Text = "カラー(&O)"
        '
        'lblEnableSend
        '
        Me.lblEnableSend.Location = New System.Drawing.Point(16, 110)
        Me.lblEnableSend.Name = "lblEnableSend"
        Me.lblEnableSend.Size = New System.Drawing.Size(545, 23)
        Me.lblEnableSend.TabIndex = 6
        Me.lblEnableSend.Text = "出力許可(送信)"
        '
        'lblEnableMonoPrint
        '
        Me.lblEnableMonoPrint.Location = New System.Drawing.Point(47, 87)
        Me.lblEnableMonoPrint.Name = "lblEnableMonoPrint"
        Me.lblEnableMonoPrint.Size = New System.Drawing.Size(100, 23)
        Me.lblEnableMonoPrint.TabIndex = 5
        Me.lblEnableMonoPrint.Text = "ブラック(&B)"
        '
        'lblEnableColorPrint
        '
        Me.lblEnableColorPrint.Location = New System.Drawing.Point(47, 61)
        Me.lblEnableColorPrint.Name = "lblEnableColorPrint"
        Me.lblEnableColorPrint.Size = New System.Drawing.Size(100, 23)
        Me.lblEnableColorPrint.TabIndex = 4
        Me.lblEnableColorPrint.Text = "カラー(&C)"
        '
        'lblEnablePrint
        '
        Me.lblEnablePrint.Location = New System.Drawing.Point(16, 32)
        Me.lblEnablePrint.Name = "lblEnablePrint"
        Me.lblEnablePrint.Size = New System.Drawing.Size(545, 23)
        Me.lblEnablePrint.TabIndex = 3
        Me.lblEnablePrint.Text = "出力許可(印刷)"
        '
        'cmbEnableColorSend
        '
        Me.cmbEnableColorSend.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEnableColorSend.FormattingEnabled = True
        Me.cmbEnableColorSend.Location = New System.Drawing.Point(207, 136)
        Me.cmbEnableColorSend.Name = "cmbEnableColorSend"
        Me.cmbEnableColorSend.Size = New System.Drawing.Size(355, 20)
        Me.cmbEnableColorSend.TabIndex = 2
        '
        'cmbEnableMonoPrint
        '
        Me.cmbEnableMonoPrint.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEnableMonoPrint.FormattingEnabled = True
        Me.cmbEnableMonoPrint.Location = New System.Drawing.Point(207, 84)
        Me.cmbEnableMonoPrint.Name = "cmbEnableMonoPrint"
        Me.cmbEnableMonoPrint.Size = New System.Drawing.Size(355, 20)
        Me.cmbEnableMonoPrint.TabIndex = 1
        '
        'cmbEnableColorPrint
        '
        Me.cmbEnableColorPrint.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEnableColorPrint.FormattingEnabled = True
        Me.cmbEnableColorPrint.Location = New System.Drawing.Point(207, 58)
        Me.cmbEnableColorPrint.Name = "cmbEnableColorPrint"
        Me.cmbEnableColorPrint.Size = New System.Drawing.Size(354, 20)
        Me.cmbEnableColorPrint.TabIndex = 0
        '
        'hlpUserEdit
        '
        Me.hlpUserEdit.HelpNamespace = ""
        '
        'pnlFooter
        '
        Me.pnlFooter.Controls.Add(Me.lblNecessary)
        Me.pnlFooter.Controls.Add(Me.lnkHelp)
        Me.pnlFooter.Controls.Add(Me.btnOK)
        Me.pnlFooter.Controls.Add(Me.btnCancel)
        Me.pnlFooter.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlFooter.Location = New System.Drawing.Point(0, 362)
        Me.pnlFooter.Name = "pnlFooter"
        Me.pnlFooter.Size = New System.Drawing.Size(592, 44)
        Me.pnlFooter.TabIndex = 8
        '
        'lblNecessary
        '
        Me.lblNecessary.Location = New System.Drawing.Point(132, 16)
        Me.lblNecessary.Name = "lblNecessary"
        Me.lblNecessary.Size = New System.Drawing.Size(208, 16)
        Me.lblNecessary.TabIndex = 0
        Me.lblNecessary.Tag = "40689"
        Me.lblNecessary.Text = "AboutNecessary"
        Me.lblNecessary.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lnkHelp
        '
        Me.lnkHelp.BackColor = System.Drawing.Color.Transparent
        Me.lnkHelp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lnkHelp.Location = New System.Drawing.Point(13, 16)
        Me.lnkHelp.Name = "lnkHelp"
        Me.lnkHelp.Size = New System.Drawing.Size(100, 16)
        Me.lnkHelp.TabIndex = 3
        Me.lnkHelp.TabStop = True
        Me.lnkHelp.Tag = "02611"
        Me.lnkHelp.Text = "Help"
        Me.lnkHelp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(358, 12)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(108, 23)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Tag = "02274"
        Me.btnOK.Text = "OK"
        Me.ttpUserEdit.SetToolTip(Me.btnOK, "40016")
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(474, 12)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(108, 23)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Tag = "02124"
        Me.btnCancel.Text = "Cancel"
        Me.ttpUserEdit.SetToolTip(Me.btnCancel, "40017")
        '
        'lblServerName
        '
        Me.lblServerName.Location = New System.Drawing.Point(8, 8)
        Me.lblServerName.Name = "lblServerName"
        Me.lblServerName.Size = New System.Drawing.Size(212, 20)
        Me.lblServerName.TabIndex = 0
        Me.lblServerName.Tag = "02663"
        Me.lblServerName.Text = "サーバ名:"
        Me.lblServerName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtServerName
        '
        Me.txtServerName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtServerName.Location = New System.Drawing.Point(220, 8)
        Me.txtServerName.Name = "txtServerName"
        Me.txtServerName.Size = New System.Drawing.Size(364, 20)
        Me.txtServerName.TabIndex = 9
        Me.txtServerName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDispUserName
        '
        Me.txtDispUserName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtDispUserName.Location = New System.Drawing.Point(228, 4)
        Me.txtDispUserName.Name = "txtDispUserName"
        Me.txtDispUserName.Size = New System.Drawing.Size(364, 20)
        Me.txtDispUserName.TabIndex = 10
        Me.txtDispUserName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbTrackName
        '
        Me.cmbTrackName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTrackName.LabelTitle = "所属部門："
        Me.cmbTrackName.Location = New System.Drawing.Point(8, 104)
        Me.cmbTrackName.Name = "cmbTrackName"
        Me.cmbTrackName.Size = New System.Drawing.Size(576, 20)
        Me.cmbTrackName.TabIndex = 6
        '
        'txtMailAddress
        '
        Me.txtMailAddress.LabelSupplement = "(全角xx字、半角xx字以内)"
        Me.txtMailAddress.LabelTitle = "E-Mail Address"
        Me.txtMailAddress.Location = New System.Drawing.Point(8, 80)
        Me.txtMailAddress.Name = "txtMailAddress"
        Me.txtMailAddress.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtMailAddress.Size = New System.Drawing.Size(576, 20)
        Me.txtMailAddress.TabIndex = 5
        '
        'txtPassword
        '
        Me.txtPassword.LabelSupplement = "(全角xx字、半角xx字以内)"
        Me.txtPassword.LabelTitle = "パスワード"
        Me.txtPassword.Location = New System.Drawing.Point(8, 56)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = "*"c
        Me.txtPassword.Size = New System.Drawing.Size(576, 20)
        Me.txtPassword.TabIndex = 4
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(220, 32)
        Me.txtName.MaxLength = 19
        Me.txtName.Name = "txtName"
        Me.txtName.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtName.Size = New System.Drawing.Size(364, 20)
        Me.txtName.SupplementText = "(全角xx字、半角xx字以内)"
        Me.txtName.TabIndex = 3
        Me.txtName.TextReadOnly = False
        '
        'FEdit
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(592, 406)
        Me.Controls.Add(Me.txtDispUserName)
        Me.Controls.Add(Me.txtServerName)
        Me.Controls.Add(Me.lblServerName)
        Me.Controls.Add(Me.cmbTrackName)
        Me.Controls.Add(Me.txtMailAddress)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.lblUserName_Acs)
        Me.Controls.Add(Me.tbFuncLimit)
        Me.Controls.Add(Me.pnlFooter)
        Me.hlpUserEdit.SetHelpKeyword(Me, "/data/ABU2_authUserEdit.html")
        Me.Name = "FEdit"
        Me.hlpUserEdit.SetShowHelp(Me, True)
        Me.Text = "FEdit"
        Me.tbFuncLimit.ResumeLayout(False)
        Me.tabBasicInformation.ResumeLayout(False)
        Me.tabAu101.ResumeLayout(False)
        Me.tabReference.ResumeLayout(False)
        Me.tabNumberLimit.ResumeLayout(False)
        Me.tabCounterLimit.ResumeLayout(False)
        Me.tabICAuth.ResumeLayout(False)
        Me.tabICAuth.PerformLayout()
        Me.tabIcon.ResumeLayout(False)
        CType(Me.pctIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabAu102.ResumeLayout(False)
        Me.tabEnabled.ResumeLayout(False)
        Me.pnlFooter.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tbFuncLimit As System.Windows.Forms.TabControl
    Friend WithEvents tabBasicInformation As System.Windows.Forms.TabPage
    Friend WithEvents lblSetPerFunc As System.Windows.Forms.Label
    Friend WithEvents tabCounterLimit As System.Windows.Forms.TabPage
    Public WithEvents hlpUserEdit As System.Windows.Forms.HelpProvider
    Friend WithEvents lnkHelp As System.Windows.Forms.LinkLabel
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents ttpUserEdit As System.Windows.Forms.ToolTip
    Friend WithEvents txtName As UserComponent.PsaInputText
    Friend WithEvents lblNecessary As System.Windows.Forms.Label
    Friend WithEvents pnlFooter As System.Windows.Forms.Panel
    Friend WithEvents ctlLimit As UserControl.UCtlLimitSettingAll
    Friend WithEvents txtPassword As UserControl.UCtlInputText
    Friend WithEvents txtMailAddress As UserControl.UCtlInputText
    Friend WithEvents cmbTrackName As UserControl.UCtlListSelect
    Friend WithEvents clbEnabled As UserControl.UCtlCheckList
    Friend WithEvents lblUserName_Acs As System.Windows.Forms.Label
    Friend WithEvents tabNumberLimit As System.Windows.Forms.TabPage
    Friend WithEvents tabReference As System.Windows.Forms.TabPage
    Friend WithEvents tabAu101 As System.Windows.Forms.TabPage
    Friend WithEvents ctlBoxLimit As UserControl.UCtlLimitSettingNum
    Friend WithEvents btnDeleteAu101 As System.Windows.Forms.Button
    Friend WithEvents btnLoadAu101 As System.Windows.Forms.Button
    Friend WithEvents lblLoadResultAu101 As System.Windows.Forms.Label
    Friend WithEvents lblLoadAu101 As System.Windows.Forms.Label
    Friend WithEvents ctlRefer As UserControl.UCtlReferSetting
    Friend WithEvents lblServerName As System.Windows.Forms.Label
    Friend WithEvents txtServerName As System.Windows.Forms.Label
    Friend WithEvents txtDispUserName As System.Windows.Forms.Label
    Friend WithEvents tabICAuth As System.Windows.Forms.TabPage
    Friend WithEvents lblICType As System.Windows.Forms.Label
    Friend WithEvents lblICLoad As System.Windows.Forms.Label
    Friend WithEvents lblCardID As System.Windows.Forms.Label
    Friend WithEvents lblICLoadResult As System.Windows.Forms.Label
    Friend WithEvents rdoICLoad_asc As System.Windows.Forms.RadioButton
    Friend WithEvents rdoICInput_asc As System.Windows.Forms.RadioButton
    Friend WithEvents txtInput As System.Windows.Forms.TextBox
    Friend WithEvents btnICDelete As System.Windows.Forms.Button
    Friend WithEvents btnICLoad As System.Windows.Forms.Button
    Friend WithEvents lblDecade As System.Windows.Forms.Label
    Friend WithEvents tabIcon As System.Windows.Forms.TabPage
    Friend WithEvents pctIcon As System.Windows.Forms.PictureBox
    Friend WithEvents btnIconSet_AcsD As System.Windows.Forms.Button
    Friend WithEvents lblIcon_Acs As System.Windows.Forms.Label
    Friend WithEvents txtCardID As System.Windows.Forms.TextBox
    Friend WithEvents tabAu102 As System.Windows.Forms.TabPage
    Friend WithEvents btnDeleteAu102 As System.Windows.Forms.Button
    Friend WithEvents btnLoadAu102 As System.Windows.Forms.Button
    Friend WithEvents lblLoadResultAu102 As System.Windows.Forms.Label
    Friend WithEvents lblLoadAu102 As System.Windows.Forms.Label
    Friend WithEvents tabEnabled As System.Windows.Forms.TabPage
    Friend WithEvents lblEnableColorSend As System.Windows.Forms.Label
    Friend WithEvents lblEnableSend As System.Windows.Forms.Label
    Friend WithEvents lblEnableMonoPrint As System.Windows.Forms.Label
    Friend WithEvents lblEnableColorPrint As System.Windows.Forms.Label
    Friend WithEvents lblEnablePrint As System.Windows.Forms.Label
    Friend WithEvents cmbEnableColorSend As System.Windows.Forms.ComboBox
    Friend WithEvents cmbEnableMonoPrint As System.Windows.Forms.ComboBox
    Friend WithEvents cmbEnableColorPrint As System.Windows.Forms.ComboBox
    Friend WithEvents ctlEnabled As System.Windows.Forms.CheckBox
    Friend WithEvents lblICTypeResult As System.Windows.Forms.Label
End Class
End Namespace
