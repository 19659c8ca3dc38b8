Namespace GUI.Setting.Address.ProgramKey.Detail
Partial Public Class FScanSetting
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.hlpComSetting = New System.Windows.Forms.HelpProvider
        Me.ctlOverLay_S_FontSize = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailCombo
        Me.ctlOverLay_S_PrintPos = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailCombo
        Me.ctlOverLay_S_SetAdjustLR = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailCombo
        Me.ctlOverLay_S_SetAdjustTB = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailCombo
        Me.ctlOverLay_D_AmountAdjustLR = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailRange
        Me.ctlOverLay_D_AmountAdjustTB = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailRange
        Me.ttpComSetting = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.pnlBottom_No = New System.Windows.Forms.Panel
        Me.lblNecessary = New System.Windows.Forms.Label
        Me.lnkHelp = New System.Windows.Forms.LinkLabel
        Me.pnlHeader = New System.Windows.Forms.Panel
        Me.lblComSetting = New System.Windows.Forms.Label
        Me.rdoEntryFalse_Acs = New System.Windows.Forms.RadioButton
        Me.rdoEntryOn_Acs = New System.Windows.Forms.RadioButton
        Me.pnlLeft = New System.Windows.Forms.Panel
        Me.pnlRight = New System.Windows.Forms.Panel
        Me.pnlMain = New System.Windows.Forms.Panel
        Me.Splitter2 = New System.Windows.Forms.Splitter
        Me.txtCombiErrorList = New System.Windows.Forms.TextBox
        Me.pnlSetting = New System.Windows.Forms.Panel
        Me.ctlSearchablepdf = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailSearchablepdf
        Me.ctlOverLay_P_FontType = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailCombo
        Me.ctlOverLay_D_FontType = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailCombo
        Me.ctlHeaderFooter = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailHeaderFooter
        Me.ctlOverLay_S_StampTypeUser = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailCombo
        Me.ctlOverLay_S_TypeSelect = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailCombo
        Me.ctlStampComposit = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailCombo
        Me.ctlOverLay_S_StampType = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailCombo
        Me.ctlOverLay_S_PrintPage = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailCombo
        Me.ctlOverLay_S = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailCheck
        Me.ctlOverLay_P_StartPage = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailText
        Me.ctlOverLay_P_StartChapter = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailText
        Me.ctlOverLay_D_SetAdjustTB = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailCombo
        Me.ctlOverLay_D_SetAdjustLR = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailCombo
        Me.ctlOverLay_P_SetAdjustTB = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailCombo
        Me.ctlOverLay_P_SetAdjustLR = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailCombo
        Me.ctlOverLay_P_PrintPos = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailCombo
        Me.ctlOverLay_P_PageKind = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailCombo
        Me.ctlOverLay_P_FontSize = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailCombo
        Me.ctlOverLay_P_CoverPos = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailCombo
        Me.ctlOverLay_P_CopyIntrpt = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailCombo
        Me.ctlOverLay_P_Color = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailCombo
        Me.ctlOverLay_P_AmountAdjustTB = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailRange
        Me.ctlOverLay_P_AmountAdjustLR = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailRange
        Me.ctlOverLay_P = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailCheck
        Me.ctlOverLay_D_TimeFormat = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailCombo
        Me.ctlOverLay_D_DateFormat = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailCombo
        Me.ctlOverLay_D_Color = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailCombo
        Me.ctlOverLay_D = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailCheck
        Me.ctlSpecial = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailCombo
        Me.ctlOverLay_S_AmountAdjustTB = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailRange
        Me.ctlOverLay_S_AmountAdjustLR = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailRange
        Me.ctlOverLay_S_Color = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailCombo
        Me.ctlOverLay_D_PrintPos = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailCombo
        Me.ctlOverLay_D_FontSize = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailCombo
        Me.ctlOverLay_D_PrintPage = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailCombo
        Me.ctlDuplexMode = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailDuplex
        Me.ctlBackDensity = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailRadioCheck
        Me.ctlFileFormat = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailFileFormat
        Me.ctlDensity = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailCombo
        Me.ctlBindDirection = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailBindDirection
        Me.ctlOrientation = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailOrientation
        Me.ctlPageCopy = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailPageCopy
        Me.ctlAutoColor = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailColorInfo
        Me.ctlStamp = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailCheck
        Me.ctlNoImageAreaErase = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailCheck
        Me.ctlNegPosReverse = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailCheck
        Me.ctlDividedReading = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailCheck
        Me.ctlThick = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailCheck
        Me.ctlFillImage = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailCheck
        Me.ctlBookCopy = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailBookCopy
        Me.ctlZoom = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailZoom
        Me.ctlSize = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailSize
        Me.ctlErase = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailErase
        Me.ctlBrightness = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailCombo
        Me.ctlOriginalImage = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailCombo
        Me.ctlResolution = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailCombo
        Me.Splitter1 = New System.Windows.Forms.Splitter
        Me.lstSetting = New System.Windows.Forms.ListView
        Me.lblTitle = New System.Windows.Forms.Label
        Me.ctlSharpNess = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailCombo
        Me.pnlBottom_No.SuspendLayout()
        Me.pnlHeader.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        Me.pnlSetting.SuspendLayout()
        Me.SuspendLayout()
        '
        'hlpComSetting
        '
        Me.hlpComSetting.HelpNamespace = ""
        '
        'ctlOverLay_S_FontSize
        '
        Me.hlpComSetting.SetHelpKeyword(Me.ctlOverLay_S_FontSize, "スタンプオーバーレイ: スタンプの文字サイズを設定します。")
        Me.ctlOverLay_S_FontSize.HelpText = ""
        Me.ctlOverLay_S_FontSize.Location = New System.Drawing.Point(712, 488)
        Me.ctlOverLay_S_FontSize.Name = "ctlOverLay_S_FontSize"
        Me.hlpComSetting.SetShowHelp(Me.ctlOverLay_S_FontSize, True)
        Me.ctlOverLay_S_FontSize.Size = New System.Drawing.Size(92, 24)
        Me.ctlOverLay_S_FontSize.TabIndex = 87
        Me.ctlOverLay_S_FontSize.TitleText = "文字サイズ"
        '
        'ctlOverLay_S_PrintPos
        '
        Me.hlpComSetting.SetHelpKeyword(Me.ctlOverLay_S_PrintPos, "スタンプオーバーレイ: スタンプの印字位置を設定します。")
        Me.ctlOverLay_S_PrintPos.HelpText = ""
        Me.ctlOverLay_S_PrintPos.Location = New System.Drawing.Point(716, 536)
        Me.ctlOverLay_S_PrintPos.Name = "ctlOverLay_S_PrintPos"
        Me.hlpComSetting.SetShowHelp(Me.ctlOverLay_S_PrintPos, True)
        Me.ctlOverLay_S_PrintPos.Size = New System.Drawing.Size(88, 24)
        Me.ctlOverLay_S_PrintPos.TabIndex = 88
        Me.ctlOverLay_S_PrintPos.TitleText = "印字位置"
        '
        'ctlOverLay_S_SetAdjustLR
        '
        Me.hlpComSetting.SetHelpKeyword(Me.ctlOverLay_S_SetAdjustLR, "スタンプオーバーレイ: スタンプの印字位置左右調整を設定します。")
        Me.ctlOverLay_S_SetAdjustLR.HelpText = ""
        Me.ctlOverLay_S_SetAdjustLR.Location = New System.Drawing.Point(680, 560)
        Me.ctlOverLay_S_SetAdjustLR.Name = "ctlOverLay_S_SetAdjustLR"
        Me.hlpComSetting.SetShowHelp(Me.ctlOverLay_S_SetAdjustLR, True)
        Me.ctlOverLay_S_SetAdjustLR.Size = New System.Drawing.Size(132, 24)
        Me.ctlOverLay_S_SetAdjustLR.TabIndex = 89
        Me.ctlOverLay_S_SetAdjustLR.TitleText = "印字位置左右調整"
        '
        'ctlOverLay_S_SetAdjustTB
        '
        Me.hlpComSetting.SetHelpKeyword(Me.ctlOverLay_S_SetAdjustTB, "スタンプオーバーレイ: スタンプの印字位置上下調整を設定します。")
        Me.ctlOverLay_S_SetAdjustTB.HelpText = ""
        Me.ctlOverLay_S_SetAdjustTB.Location = New System.Drawing.Point(676, 584)
        Me.ctlOverLay_S_SetAdjustTB.Name = "ctlOverLay_S_SetAdjustTB"
        Me.hlpComSetting.SetShowHelp(Me.ctlOverLay_S_SetAdjustTB, True)
        Me.ctlOverLay_S_SetAdjustTB.Size = New System.Drawing.Size(136, 28)
        Me.ctlOverLay_S_SetAdjustTB.TabIndex = 90
        Me.ctlOverLay_S_SetAdjustTB.TitleText = "印字位置上下調整量"
        '
        'ctlOverLay_D_AmountAdjustLR
        '
        Me.hlpComSetting.SetHelpKeyword(Me.ctlOverLay_D_AmountAdjustLR, "印字位置左右調整")
        Me.ctlOverLay_D_AmountAdjustLR.HelpText = ""
        Me.ctlOverLay_D_AmountAdjustLR.Location = New System.Drawing.Point(448, 516)
        Me.ctlOverLay_D_AmountAdjustLR.Name = "ctlOverLay_D_AmountAdjustLR"
        Me.hlpComSetting.SetShowHelp(Me.ctlOverLay_D_AmountAdjustLR, True)
        Me.ctlOverLay_D_AmountAdjustLR.Size = New System.Drawing.Size(136, 40)
        Me.ctlOverLay_D_AmountAdjustLR.TabIndex = 91
        Me.ctlOverLay_D_AmountAdjustLR.TitleText = "印字位置左右調整"
        '
        'ctlOverLay_D_AmountAdjustTB
        '
        Me.hlpComSetting.SetHelpKeyword(Me.ctlOverLay_D_AmountAdjustTB, "")
        Me.ctlOverLay_D_AmountAdjustTB.HelpText = ""
        Me.ctlOverLay_D_AmountAdjustTB.Location = New System.Drawing.Point(360, 544)
        Me.ctlOverLay_D_AmountAdjustTB.Name = "ctlOverLay_D_AmountAdjustTB"
        Me.hlpComSetting.SetShowHelp(Me.ctlOverLay_D_AmountAdjustTB, True)
        Me.ctlOverLay_D_AmountAdjustTB.Size = New System.Drawing.Size(140, 36)
        Me.ctlOverLay_D_AmountAdjustTB.TabIndex = 92
        Me.ctlOverLay_D_AmountAdjustTB.TitleText = "印字位置上下調整"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(720, 12)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(108, 23)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Tag = "02124"
        Me.btnCancel.Text = "Cancel"
        Me.ttpComSetting.SetToolTip(Me.btnCancel, "40017")
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(604, 12)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(108, 23)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Tag = "02274"
        Me.btnOK.Text = "OK"
        Me.ttpComSetting.SetToolTip(Me.btnOK, "40016")
        '
        'pnlBottom_No
        '
        Me.pnlBottom_No.Controls.Add(Me.lblNecessary)
        Me.pnlBottom_No.Controls.Add(Me.lnkHelp)
        Me.pnlBottom_No.Controls.Add(Me.btnCancel)
        Me.pnlBottom_No.Controls.Add(Me.btnOK)
        Me.pnlBottom_No.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlBottom_No.Location = New System.Drawing.Point(0, 890)
        Me.pnlBottom_No.Name = "pnlBottom_No"
        Me.pnlBottom_No.Size = New System.Drawing.Size(836, 44)
        Me.pnlBottom_No.TabIndex = 4
        '
        'lblNecessary
        '
        Me.lblNecessary.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNecessary.Location = New System.Drawing.Point(348, 12)
        Me.lblNecessary.Name = "lblNecessary"
        Me.lblNecessary.Size = New System.Drawing.Size(244, 26)
        Me.lblNecessary.TabIndex = 3
        Me.lblNecessary.Text = "imissioane indisnensabile"
        Me.lblNecessary.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lnkHelp
        '
        Me.lnkHelp.BackColor = System.Drawing.Color.Transparent
        Me.lnkHelp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lnkHelp.Location = New System.Drawing.Point(12, 12)
        Me.lnkHelp.Name = "lnkHelp"
        Me.lnkHelp.Size = New System.Drawing.Size(76, 16)
        Me.lnkHelp.TabIndex = 2
        Me.lnkHelp.TabStop = True
        Me.lnkHelp.Tag = "02611"
        Me.lnkHelp.Text = "Help"
        Me.lnkHelp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlHeader
        '
        Me.pnlHeader.Controls.Add(Me.lblComSetting)
        Me.pnlHeader.Controls.Add(Me.rdoEntryFalse_Acs)
        Me.pnlHeader.Controls.Add(Me.rdoEntryOn_Acs)
        Me.pnlHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlHeader.Location = New System.Drawing.Point(8, 0)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(820, 32)
        Me.pnlHeader.TabIndex = 0
        '
        'lblComSetting
        '
        Me.lblComSetting.Location = New System.Drawing.Point(0, 2)
        Me.lblComSetting.Name = "lblComSetting"
        Me.lblComSetting.Size = New System.Drawing.Size(270, 26)
        Me.lblComSetting.TabIndex = 0
        Me.lblComSetting.Text = "Configuracion de la direccion de buzon de usuario:"
        Me.lblComSetting.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rdoEntryFalse_Acs
        '
        Me.rdoEntryFalse_Acs.Location = New System.Drawing.Point(382, 5)
        Me.rdoEntryFalse_Acs.Name = "rdoEntryFalse_Acs"
        Me.rdoEntryFalse_Acs.Size = New System.Drawing.Size(104, 20)
        Me.rdoEntryFalse_Acs.TabIndex = 2
        Me.rdoEntryFalse_Acs.Text = "無効"
        '
        'rdoEntryOn_Acs
        '
        Me.rdoEntryOn_Acs.Checked = True
        Me.rdoEntryOn_Acs.Location = New System.Drawing.Point(274, 5)
        Me.rdoEntryOn_Acs.Name = "rdoEntryOn_Acs"
        Me.rdoEntryOn_Acs.Size = New System.Drawing.Size(104, 20)
        Me.rdoEntryOn_Acs.TabIndex = 1
        Me.rdoEntryOn_Acs.TabStop = True
        Me.rdoEntryOn_Acs.Text = "有効"
        '
        'pnlLeft
        '
        Me.pnlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlLeft.Location = New System.Drawing.Point(0, 0)
        Me.pnlLeft.Name = "pnlLeft"
        Me.pnlLeft.Size = New System.Drawing.Size(8, 890)
        Me.pnlLeft.TabIndex = 1
        '
        'pnlRight
        '
        Me.pnlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlRight.Location = New System.Drawing.Point(828, 0)
        Me.pnlRight.Name = "pnlRight"
        Me.pnlRight.Size = New System.Drawing.Size(8, 890)
        Me.pnlRight.TabIndex = 2
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.Splitter2)
        Me.pnlMain.Controls.Add(Me.txtCombiErrorList)
        Me.pnlMain.Controls.Add(Me.pnlSetting)
        Me.pnlMain.Controls.Add(Me.Splitter1)
        Me.pnlMain.Controls.Add(Me.lstSetting)
        Me.pnlMain.Controls.Add(Me.lblTitle)
        Me.pnlMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMain.Location = New System.Drawing.Point(8, 32)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(820, 858)
        Me.pnlMain.TabIndex = 3
        '
        'Splitter2
        '
        Me.Splitter2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Splitter2.Location = New System.Drawing.Point(0, 818)
        Me.Splitter2.Name = "Splitter2"
        Me.Splitter2.Size = New System.Drawing.Size(820, 4)
        Me.Splitter2.TabIndex = 5
        Me.Splitter2.TabStop = False
        '
        'txtCombiErrorList
        '
        Me.txtCombiErrorList.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtCombiErrorList.Location = New System.Drawing.Point(0, 822)
        Me.txtCombiErrorList.Multiline = True
        Me.txtCombiErrorList.Name = "txtCombiErrorList"
        Me.txtCombiErrorList.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtCombiErrorList.Size = New System.Drawing.Size(820, 36)
        Me.txtCombiErrorList.TabIndex = 4
        Me.txtCombiErrorList.Text = "TextBox"
        '
        'pnlSetting
        '
        Me.pnlSetting.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlSetting.Controls.Add(Me.ctlSharpNess)
        Me.pnlSetting.Controls.Add(Me.ctlSearchablepdf)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_P_FontType)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_D_FontType)
        Me.pnlSetting.Controls.Add(Me.ctlHeaderFooter)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_S_StampTypeUser)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_S_TypeSelect)
        Me.pnlSetting.Controls.Add(Me.ctlStampComposit)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_S_StampType)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_S_SetAdjustTB)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_S_SetAdjustLR)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_S_PrintPos)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_S_PrintPage)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_S)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_P_StartPage)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_P_StartChapter)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_D_SetAdjustTB)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_D_SetAdjustLR)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_P_SetAdjustTB)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_P_SetAdjustLR)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_P_PrintPos)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_P_PageKind)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_P_FontSize)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_P_CoverPos)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_P_CopyIntrpt)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_P_Color)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_P_AmountAdjustTB)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_P_AmountAdjustLR)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_P)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_D_TimeFormat)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_D_DateFormat)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_D_Color)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_D_AmountAdjustTB)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_D_AmountAdjustLR)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_D)
        Me.pnlSetting.Controls.Add(Me.ctlSpecial)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_S_AmountAdjustTB)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_S_AmountAdjustLR)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_S_FontSize)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_S_Color)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_D_PrintPos)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_D_FontSize)
        Me.pnlSetting.Controls.Add(Me.ctlOverLay_D_PrintPage)
        Me.pnlSetting.Controls.Add(Me.ctlDuplexMode)
        Me.pnlSetting.Controls.Add(Me.ctlBackDensity)
        Me.pnlSetting.Controls.Add(Me.ctlFileFormat)
        Me.pnlSetting.Controls.Add(Me.ctlDensity)
        Me.pnlSetting.Controls.Add(Me.ctlBindDirection)
        Me.pnlSetting.Controls.Add(Me.ctlOrientation)
        Me.pnlSetting.Controls.Add(Me.ctlPageCopy)
        Me.pnlSetting.Controls.Add(Me.ctlAutoColor)
        Me.pnlSetting.Controls.Add(Me.ctlStamp)
        Me.pnlSetting.Controls.Add(Me.ctlNoImageAreaErase)
        Me.pnlSetting.Controls.Add(Me.ctlNegPosReverse)
        Me.pnlSetting.Controls.Add(Me.ctlDividedReading)
        Me.pnlSetting.Controls.Add(Me.ctlThick)
        Me.pnlSetting.Controls.Add(Me.ctlFillImage)
        Me.pnlSetting.Controls.Add(Me.ctlBookCopy)
        Me.pnlSetting.Controls.Add(Me.ctlZoom)
        Me.pnlSetting.Controls.Add(Me.ctlSize)
        Me.pnlSetting.Controls.Add(Me.ctlErase)
        Me.pnlSetting.Controls.Add(Me.ctlBrightness)
        Me.pnlSetting.Controls.Add(Me.ctlOriginalImage)
        Me.pnlSetting.Controls.Add(Me.ctlResolution)
        Me.pnlSetting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlSetting.Location = New System.Drawing.Point(0, 124)
        Me.pnlSetting.Name = "pnlSetting"
        Me.pnlSetting.Size = New System.Drawing.Size(820, 734)
        Me.pnlSetting.TabIndex = 3
        '
        'ctlSearchablepdf
        '
        Me.ctlSearchablepdf.Location = New System.Drawing.Point(150, 236)
        Me.ctlSearchablepdf.Name = "ctlSearchablepdf"
        Me.ctlSearchablepdf.Size = New System.Drawing.Size(161, 58)
        Me.ctlSearchablepdf.TabIndex = 107
        '
        'ctlOverLay_P_FontType
        '
        Me.ctlOverLay_P_FontType.HelpText = ""
        Me.ctlOverLay_P_FontType.Location = New System.Drawing.Point(223, 146)
        Me.ctlOverLay_P_FontType.Name = "ctlOverLay_P_FontType"
        Me.ctlOverLay_P_FontType.Size = New System.Drawing.Size(77, 61)
        Me.ctlOverLay_P_FontType.TabIndex = 106
        Me.ctlOverLay_P_FontType.TitleText = "Label1"
        '
        'ctlOverLay_D_FontType
        '
        Me.ctlOverLay_D_FontType.HelpText = ""
        Me.ctlOverLay_D_FontType.Location = New System.Drawing.Point(140, 144)
        Me.ctlOverLay_D_FontType.Name = "ctlOverLay_D_FontType"
        Me.ctlOverLay_D_FontType.Size = New System.Drawing.Size(77, 61)
        Me.ctlOverLay_D_FontType.TabIndex = 105
        Me.ctlOverLay_D_FontType.TitleText = "Label1"
        '
        'ctlHeaderFooter
        '
        Me.ctlHeaderFooter.CheckText = "設定する"
        Me.ctlHeaderFooter.HelpText = ""
        Me.ctlHeaderFooter.LabelText = "登録ID"
        Me.ctlHeaderFooter.Location = New System.Drawing.Point(16, 160)
        Me.ctlHeaderFooter.Name = "ctlHeaderFooter"
        Me.ctlHeaderFooter.Size = New System.Drawing.Size(116, 64)
        Me.ctlHeaderFooter.TabIndex = 104
        '
        'ctlOverLay_S_StampTypeUser
        '
        Me.ctlOverLay_S_StampTypeUser.HelpText = "スタンプオーバーレイ: スタンプのスタンプ種類（登録）を設定します。"
        Me.ctlOverLay_S_StampTypeUser.Location = New System.Drawing.Point(16, 528)
        Me.ctlOverLay_S_StampTypeUser.Name = "ctlOverLay_S_StampTypeUser"
        Me.ctlOverLay_S_StampTypeUser.Size = New System.Drawing.Size(184, 52)
        Me.ctlOverLay_S_StampTypeUser.TabIndex = 103
        Me.ctlOverLay_S_StampTypeUser.TitleText = "スタンプ種類（登録）"
        '
        'ctlOverLay_S_TypeSelect
        '
        Me.ctlOverLay_S_TypeSelect.HelpText = "スタンプオーバーレイ: スタンプのスタンプ種別を設定します。"
        Me.ctlOverLay_S_TypeSelect.Location = New System.Drawing.Point(4, 496)
        Me.ctlOverLay_S_TypeSelect.Name = "ctlOverLay_S_TypeSelect"
        Me.ctlOverLay_S_TypeSelect.Size = New System.Drawing.Size(176, 52)
        Me.ctlOverLay_S_TypeSelect.TabIndex = 102
        Me.ctlOverLay_S_TypeSelect.TitleText = "スタンプ種別"
        '
        'ctlStampComposit
        '
        Me.ctlStampComposit.HelpText = "スタンプ合成方法を設定します。"
        Me.ctlStampComposit.Location = New System.Drawing.Point(636, 616)
        Me.ctlStampComposit.Name = "ctlStampComposit"
        Me.ctlStampComposit.Size = New System.Drawing.Size(168, 68)
        Me.ctlStampComposit.TabIndex = 101
        Me.ctlStampComposit.TitleText = "PDFの文字画像合成設定"
        '
        'ctlOverLay_S_StampType
        '
        Me.ctlOverLay_S_StampType.HelpText = "スタンプオーバーレイ: スタンプのスタンプ種類（定型）を選択します。"
        Me.ctlOverLay_S_StampType.Location = New System.Drawing.Point(696, 608)
        Me.ctlOverLay_S_StampType.Name = "ctlOverLay_S_StampType"
        Me.ctlOverLay_S_StampType.Size = New System.Drawing.Size(112, 24)
        Me.ctlOverLay_S_StampType.TabIndex = 84
        Me.ctlOverLay_S_StampType.TitleText = "スタンプ種類（定型）"
        '
        'ctlOverLay_S_PrintPage
        '
        Me.ctlOverLay_S_PrintPage.HelpText = "スタンプオーバーレイ: スタンプを印字するページを設定します。"
        Me.ctlOverLay_S_PrintPage.Location = New System.Drawing.Point(712, 512)
        Me.ctlOverLay_S_PrintPage.Name = "ctlOverLay_S_PrintPage"
        Me.ctlOverLay_S_PrintPage.Size = New System.Drawing.Size(96, 24)
        Me.ctlOverLay_S_PrintPage.TabIndex = 86
        Me.ctlOverLay_S_PrintPage.TitleText = "印字ページ"
        '
        'ctlOverLay_S
        '
        Me.ctlOverLay_S.HelpText = "スタンプオーバーレイ: スタンプを設定します。"
        Me.ctlOverLay_S.Location = New System.Drawing.Point(700, 388)
        Me.ctlOverLay_S.Name = "ctlOverLay_S"
        Me.ctlOverLay_S.Size = New System.Drawing.Size(112, 28)
        Me.ctlOverLay_S.TabIndex = 83
        Me.ctlOverLay_S.TitleText = "設定する"
        '
        'ctlOverLay_P_StartPage
        '
        Me.ctlOverLay_P_StartPage.HelpText = "スタンプオーバーレイ: ページの開始印字ページを設定します。"
        Me.ctlOverLay_P_StartPage.Location = New System.Drawing.Point(520, 596)
        Me.ctlOverLay_P_StartPage.Name = "ctlOverLay_P_StartPage"
        Me.ctlOverLay_P_StartPage.Size = New System.Drawing.Size(116, 32)
        Me.ctlOverLay_P_StartPage.TabIndex = 97
        Me.ctlOverLay_P_StartPage.TitleText = "開始印字ページ"
        '
        'ctlOverLay_P_StartChapter
        '
        Me.ctlOverLay_P_StartChapter.HelpText = "スタンプオーバーレイ: ページの開始印字章を設定します。"
        Me.ctlOverLay_P_StartChapter.Location = New System.Drawing.Point(528, 572)
        Me.ctlOverLay_P_StartChapter.Name = "ctlOverLay_P_StartChapter"
        Me.ctlOverLay_P_StartChapter.Size = New System.Drawing.Size(108, 28)
        Me.ctlOverLay_P_StartChapter.TabIndex = 98
        Me.ctlOverLay_P_StartChapter.TitleText = "開始印字章"
        '
        'ctlOverLay_D_SetAdjustTB
        '
        Me.ctlOverLay_D_SetAdjustTB.HelpText = "スタンプオーバーレイ: 日付の印字位置上下調整を設定します。"
        Me.ctlOverLay_D_SetAdjustTB.Location = New System.Drawing.Point(364, 568)
        Me.ctlOverLay_D_SetAdjustTB.Name = "ctlOverLay_D_SetAdjustTB"
        Me.ctlOverLay_D_SetAdjustTB.Size = New System.Drawing.Size(120, 24)
        Me.ctlOverLay_D_SetAdjustTB.TabIndex = 72
        Me.ctlOverLay_D_SetAdjustTB.TitleText = "印字位置上下調整"
        '
        'ctlOverLay_D_SetAdjustLR
        '
        Me.ctlOverLay_D_SetAdjustLR.HelpText = "スタンプオーバーレイ: 日付の印字位置左右調整を設定します。"
        Me.ctlOverLay_D_SetAdjustLR.Location = New System.Drawing.Point(456, 540)
        Me.ctlOverLay_D_SetAdjustLR.Name = "ctlOverLay_D_SetAdjustLR"
        Me.ctlOverLay_D_SetAdjustLR.Size = New System.Drawing.Size(144, 24)
        Me.ctlOverLay_D_SetAdjustLR.TabIndex = 71
        Me.ctlOverLay_D_SetAdjustLR.TitleText = "印字位置左右調整"
        '
        'ctlOverLay_P_SetAdjustTB
        '
        Me.ctlOverLay_P_SetAdjustTB.HelpText = "スタンプオーバーレイ: ページの印字位置上下調整を設定します。"
        Me.ctlOverLay_P_SetAdjustTB.Location = New System.Drawing.Point(576, 644)
        Me.ctlOverLay_P_SetAdjustTB.Name = "ctlOverLay_P_SetAdjustTB"
        Me.ctlOverLay_P_SetAdjustTB.Size = New System.Drawing.Size(148, 24)
        Me.ctlOverLay_P_SetAdjustTB.TabIndex = 82
        Me.ctlOverLay_P_SetAdjustTB.TitleText = "印字位置上下調整量"
        '
        'ctlOverLay_P_SetAdjustLR
        '
        Me.ctlOverLay_P_SetAdjustLR.HelpText = "スタンプオーバーレイ: ページの印字位置左右調整を設定します。"
        Me.ctlOverLay_P_SetAdjustLR.Location = New System.Drawing.Point(572, 620)
        Me.ctlOverLay_P_SetAdjustLR.Name = "ctlOverLay_P_SetAdjustLR"
        Me.ctlOverLay_P_SetAdjustLR.Size = New System.Drawing.Size(156, 28)
        Me.ctlOverLay_P_SetAdjustLR.TabIndex = 81
        Me.ctlOverLay_P_SetAdjustLR.TitleText = "印字位置左右調整"
        '
        'ctlOverLay_P_PrintPos
        '
        Me.ctlOverLay_P_PrintPos.HelpText = "スタンプオーバーレイ: ページの印字位置を選択します。"
        Me.ctlOverLay_P_PrintPos.Location = New System.Drawing.Point(552, 664)
        Me.ctlOverLay_P_PrintPos.Name = "ctlOverLay_P_PrintPos"
        Me.ctlOverLay_P_PrintPos.Size = New System.Drawing.Size(144, 24)
        Me.ctlOverLay_P_PrintPos.TabIndex = 80
        Me.ctlOverLay_P_PrintPos.TitleText = "印字位置"
        '
        'ctlOverLay_P_PageKind
        '
        Me.ctlOverLay_P_PageKind.HelpText = "スタンプオーバーレイ: ページのページ種類を選択します。"
        Me.ctlOverLay_P_PageKind.Location = New System.Drawing.Point(500, 640)
        Me.ctlOverLay_P_PageKind.Name = "ctlOverLay_P_PageKind"
        Me.ctlOverLay_P_PageKind.Size = New System.Drawing.Size(92, 36)
        Me.ctlOverLay_P_PageKind.TabIndex = 75
        Me.ctlOverLay_P_PageKind.TitleText = "ページ種類"
        '
        'ctlOverLay_P_FontSize
        '
        Me.ctlOverLay_P_FontSize.HelpText = "スタンプオーバーレイ: ページの文字サイズを選択します。"
        Me.ctlOverLay_P_FontSize.Location = New System.Drawing.Point(480, 664)
        Me.ctlOverLay_P_FontSize.Name = "ctlOverLay_P_FontSize"
        Me.ctlOverLay_P_FontSize.Size = New System.Drawing.Size(108, 24)
        Me.ctlOverLay_P_FontSize.TabIndex = 79
        Me.ctlOverLay_P_FontSize.TitleText = "文字サイズ"
        '
        'ctlOverLay_P_CoverPos
        '
        Me.ctlOverLay_P_CoverPos.HelpText = "スタンプオーバーレイ: ページのカバーシート位置を選択します。"
        Me.ctlOverLay_P_CoverPos.Location = New System.Drawing.Point(460, 616)
        Me.ctlOverLay_P_CoverPos.Name = "ctlOverLay_P_CoverPos"
        Me.ctlOverLay_P_CoverPos.Size = New System.Drawing.Size(124, 28)
        Me.ctlOverLay_P_CoverPos.TabIndex = 76
        Me.ctlOverLay_P_CoverPos.TitleText = "カバーシート位置"
        Me.ctlOverLay_P_CoverPos.Visible = False
        '
        'ctlOverLay_P_CopyIntrpt
        '
        Me.ctlOverLay_P_CopyIntrpt.HelpText = "スタンプオーバーレイ: ページのコピー挿入紙を選択します。"
        Me.ctlOverLay_P_CopyIntrpt.Location = New System.Drawing.Point(372, 616)
        Me.ctlOverLay_P_CopyIntrpt.Name = "ctlOverLay_P_CopyIntrpt"
        Me.ctlOverLay_P_CopyIntrpt.Size = New System.Drawing.Size(116, 28)
        Me.ctlOverLay_P_CopyIntrpt.TabIndex = 77
        Me.ctlOverLay_P_CopyIntrpt.TitleText = "コピー挿入紙"
        Me.ctlOverLay_P_CopyIntrpt.Visible = False
        '
        'ctlOverLay_P_Color
        '
        Me.ctlOverLay_P_Color.HelpText = "スタンプオーバーレイ: ページのカラーを選択します。"
        Me.ctlOverLay_P_Color.Location = New System.Drawing.Point(452, 640)
        Me.ctlOverLay_P_Color.Name = "ctlOverLay_P_Color"
        Me.ctlOverLay_P_Color.Size = New System.Drawing.Size(116, 28)
        Me.ctlOverLay_P_Color.TabIndex = 78
        Me.ctlOverLay_P_Color.TitleText = "カラー"
        '
        'ctlOverLay_P_AmountAdjustTB
        '
        Me.ctlOverLay_P_AmountAdjustTB.HelpText = ""
        Me.ctlOverLay_P_AmountAdjustTB.Location = New System.Drawing.Point(364, 660)
        Me.ctlOverLay_P_AmountAdjustTB.Name = "ctlOverLay_P_AmountAdjustTB"
        Me.ctlOverLay_P_AmountAdjustTB.Size = New System.Drawing.Size(136, 28)
        Me.ctlOverLay_P_AmountAdjustTB.TabIndex = 94
        Me.ctlOverLay_P_AmountAdjustTB.TitleText = "印字位置上下調整"
        '
        'ctlOverLay_P_AmountAdjustLR
        '
        Me.ctlOverLay_P_AmountAdjustLR.HelpText = ""
        Me.ctlOverLay_P_AmountAdjustLR.Location = New System.Drawing.Point(352, 636)
        Me.ctlOverLay_P_AmountAdjustLR.Name = "ctlOverLay_P_AmountAdjustLR"
        Me.ctlOverLay_P_AmountAdjustLR.Size = New System.Drawing.Size(152, 28)
        Me.ctlOverLay_P_AmountAdjustLR.TabIndex = 93
        Me.ctlOverLay_P_AmountAdjustLR.TitleText = "印字位置左右調整"
        '
        'ctlOverLay_P
        '
        Me.ctlOverLay_P.HelpText = "スタンプオーバーレイ: ページを設定します。"
        Me.ctlOverLay_P.Location = New System.Drawing.Point(280, 656)
        Me.ctlOverLay_P.Name = "ctlOverLay_P"
        Me.ctlOverLay_P.Size = New System.Drawing.Size(136, 32)
        Me.ctlOverLay_P.TabIndex = 73
        Me.ctlOverLay_P.TitleText = "設定する"
        '
        'ctlOverLay_D_TimeFormat
        '
        Me.ctlOverLay_D_TimeFormat.HelpText = "スタンプオーバーレイ: 日付に使用する時刻の種類を設定します。"
        Me.ctlOverLay_D_TimeFormat.Location = New System.Drawing.Point(456, 588)
        Me.ctlOverLay_D_TimeFormat.Name = "ctlOverLay_D_TimeFormat"
        Me.ctlOverLay_D_TimeFormat.Size = New System.Drawing.Size(100, 24)
        Me.ctlOverLay_D_TimeFormat.TabIndex = 66
        Me.ctlOverLay_D_TimeFormat.TitleText = "時刻種類"
        '
        'ctlOverLay_D_DateFormat
        '
        Me.ctlOverLay_D_DateFormat.HelpText = "スタンプオーバーレイ: 日付に使用する日付の種類を設定します。"
        Me.ctlOverLay_D_DateFormat.Location = New System.Drawing.Point(372, 584)
        Me.ctlOverLay_D_DateFormat.Name = "ctlOverLay_D_DateFormat"
        Me.ctlOverLay_D_DateFormat.Size = New System.Drawing.Size(100, 36)
        Me.ctlOverLay_D_DateFormat.TabIndex = 65
        Me.ctlOverLay_D_DateFormat.TitleText = "日付種類"
        '
        'ctlOverLay_D_Color
        '
        Me.ctlOverLay_D_Color.HelpText = "スタンプオーバーレイ: 日付のカラーを設定します。"
        Me.ctlOverLay_D_Color.Location = New System.Drawing.Point(472, 556)
        Me.ctlOverLay_D_Color.Name = "ctlOverLay_D_Color"
        Me.ctlOverLay_D_Color.Size = New System.Drawing.Size(80, 24)
        Me.ctlOverLay_D_Color.TabIndex = 68
        Me.ctlOverLay_D_Color.TitleText = "カラー"
        '
        'ctlOverLay_D
        '
        Me.ctlOverLay_D.HelpText = "スタンプオーバーレイ: 日付を設定します。"
        Me.ctlOverLay_D.Location = New System.Drawing.Point(364, 516)
        Me.ctlOverLay_D.Name = "ctlOverLay_D"
        Me.ctlOverLay_D.Size = New System.Drawing.Size(200, 52)
        Me.ctlOverLay_D.TabIndex = 64
        Me.ctlOverLay_D.TitleText = "設定する"
        '
        'ctlSpecial
        '
        Me.ctlSpecial.HelpText = ""
        Me.ctlSpecial.Location = New System.Drawing.Point(20, 36)
        Me.ctlSpecial.Name = "ctlSpecial"
        Me.ctlSpecial.Size = New System.Drawing.Size(112, 51)
        Me.ctlSpecial.TabIndex = 99
        Me.ctlSpecial.TitleText = "Label1"
        '
        'ctlOverLay_S_AmountAdjustTB
        '
        Me.ctlOverLay_S_AmountAdjustTB.HelpText = ""
        Me.ctlOverLay_S_AmountAdjustTB.Location = New System.Drawing.Point(700, 440)
        Me.ctlOverLay_S_AmountAdjustTB.Name = "ctlOverLay_S_AmountAdjustTB"
        Me.ctlOverLay_S_AmountAdjustTB.Size = New System.Drawing.Size(112, 32)
        Me.ctlOverLay_S_AmountAdjustTB.TabIndex = 96
        Me.ctlOverLay_S_AmountAdjustTB.TitleText = "印字位置上下調整"
        '
        'ctlOverLay_S_AmountAdjustLR
        '
        Me.ctlOverLay_S_AmountAdjustLR.HelpText = ""
        Me.ctlOverLay_S_AmountAdjustLR.Location = New System.Drawing.Point(692, 416)
        Me.ctlOverLay_S_AmountAdjustLR.Name = "ctlOverLay_S_AmountAdjustLR"
        Me.ctlOverLay_S_AmountAdjustLR.Size = New System.Drawing.Size(116, 28)
        Me.ctlOverLay_S_AmountAdjustLR.TabIndex = 95
        Me.ctlOverLay_S_AmountAdjustLR.TitleText = "印字位置左右調整"
        '
        'ctlOverLay_S_Color
        '
        Me.ctlOverLay_S_Color.HelpText = "スタンプオーバーレイ: ページのカラーを選択します。"
        Me.ctlOverLay_S_Color.Location = New System.Drawing.Point(716, 464)
        Me.ctlOverLay_S_Color.Name = "ctlOverLay_S_Color"
        Me.ctlOverLay_S_Color.Size = New System.Drawing.Size(96, 28)
        Me.ctlOverLay_S_Color.TabIndex = 85
        Me.ctlOverLay_S_Color.TitleText = "カラー"
        '
        'ctlOverLay_D_PrintPos
        '
        Me.ctlOverLay_D_PrintPos.HelpText = "スタンプオーバーレイ: 日付の印字位置を設定します。"
        Me.ctlOverLay_D_PrintPos.Location = New System.Drawing.Point(328, 664)
        Me.ctlOverLay_D_PrintPos.Name = "ctlOverLay_D_PrintPos"
        Me.ctlOverLay_D_PrintPos.Size = New System.Drawing.Size(36, 24)
        Me.ctlOverLay_D_PrintPos.TabIndex = 70
        Me.ctlOverLay_D_PrintPos.TitleText = "印字位置"
        '
        'ctlOverLay_D_FontSize
        '
        Me.ctlOverLay_D_FontSize.HelpText = "スタンプオーバーレイ: 日付の文字サイズを設定します。"
        Me.ctlOverLay_D_FontSize.Location = New System.Drawing.Point(344, 632)
        Me.ctlOverLay_D_FontSize.Name = "ctlOverLay_D_FontSize"
        Me.ctlOverLay_D_FontSize.Size = New System.Drawing.Size(48, 20)
        Me.ctlOverLay_D_FontSize.TabIndex = 69
        Me.ctlOverLay_D_FontSize.TitleText = "文字サイズ"
        '
        'ctlOverLay_D_PrintPage
        '
        Me.ctlOverLay_D_PrintPage.HelpText = "スタンプオーバーレイ: 日付を印字するページを設定します。"
        Me.ctlOverLay_D_PrintPage.Location = New System.Drawing.Point(304, 664)
        Me.ctlOverLay_D_PrintPage.Name = "ctlOverLay_D_PrintPage"
        Me.ctlOverLay_D_PrintPage.Size = New System.Drawing.Size(48, 20)
        Me.ctlOverLay_D_PrintPage.TabIndex = 67
        Me.ctlOverLay_D_PrintPage.TitleText = "印字ページ"
        '
        'ctlDuplexMode
        '
        Me.ctlDuplexMode.Location = New System.Drawing.Point(360, 236)
        Me.ctlDuplexMode.Name = "ctlDuplexMode"
        Me.ctlDuplexMode.Size = New System.Drawing.Size(172, 144)
        Me.ctlDuplexMode.TabIndex = 49
        '
        'ctlBackDensity
        '
        Me.ctlBackDensity.CheckText = "自動"
        Me.ctlBackDensity.HelpText = "下地調整を選択します。自動に設定すると選択不可になります。"
        Me.ctlBackDensity.LabelText1 = "下地調整"
        Me.ctlBackDensity.Location = New System.Drawing.Point(660, 157)
        Me.ctlBackDensity.Name = "ctlBackDensity"
        Me.ctlBackDensity.RadioText1 = "下地調整"
        Me.ctlBackDensity.RadioText2 = "地色除去"
        Me.ctlBackDensity.Size = New System.Drawing.Size(128, 183)
        Me.ctlBackDensity.TabIndex = 48
        '
        'ctlFileFormat
        '
        Me.ctlFileFormat.Location = New System.Drawing.Point(4, 372)
        Me.ctlFileFormat.Name = "ctlFileFormat"
        Me.ctlFileFormat.Size = New System.Drawing.Size(360, 120)
        Me.ctlFileFormat.TabIndex = 47
        '
        'ctlDensity
        '
        Me.ctlDensity.HelpText = "濃度調整を設定します。"
        Me.ctlDensity.Location = New System.Drawing.Point(272, 8)
        Me.ctlDensity.Name = "ctlDensity"
        Me.ctlDensity.Size = New System.Drawing.Size(128, 64)
        Me.ctlDensity.TabIndex = 44
        Me.ctlDensity.TitleText = "濃度調整"
        '
        'ctlBindDirection
        '
        Me.ctlBindDirection.Location = New System.Drawing.Point(368, 528)
        Me.ctlBindDirection.Name = "ctlBindDirection"
        Me.ctlBindDirection.Size = New System.Drawing.Size(420, 72)
        Me.ctlBindDirection.TabIndex = 41
        '
        'ctlOrientation
        '
        Me.ctlOrientation.Location = New System.Drawing.Point(140, 144)
        Me.ctlOrientation.Name = "ctlOrientation"
        Me.ctlOrientation.Size = New System.Drawing.Size(392, 88)
        Me.ctlOrientation.TabIndex = 40
        '
        'ctlPageCopy
        '
        Me.ctlPageCopy.CheckBoxText = "CheckBox1"
        Me.ctlPageCopy.HelpText = ""
        Me.ctlPageCopy.Location = New System.Drawing.Point(556, 236)
        Me.ctlPageCopy.Name = "ctlPageCopy"
        Me.ctlPageCopy.Size = New System.Drawing.Size(268, 104)
        Me.ctlPageCopy.TabIndex = 36
        '
        'ctlAutoColor
        '
        Me.ctlAutoColor.HelpText = ""
        Me.ctlAutoColor.Location = New System.Drawing.Point(668, 8)
        Me.ctlAutoColor.Name = "ctlAutoColor"
        Me.ctlAutoColor.Size = New System.Drawing.Size(128, 64)
        Me.ctlAutoColor.TabIndex = 32
        '
        'ctlStamp
        '
        Me.ctlStamp.HelpText = "スタンプを設定します。"
        Me.ctlStamp.Location = New System.Drawing.Point(8, 76)
        Me.ctlStamp.Name = "ctlStamp"
        Me.ctlStamp.Size = New System.Drawing.Size(128, 64)
        Me.ctlStamp.TabIndex = 31
        Me.ctlStamp.TitleText = "スタンプ"
        '
        'ctlNoImageAreaErase
        '
        Me.ctlNoImageAreaErase.HelpText = "原稿外消去を設定します。"
        Me.ctlNoImageAreaErase.Location = New System.Drawing.Point(536, 76)
        Me.ctlNoImageAreaErase.Name = "ctlNoImageAreaErase"
        Me.ctlNoImageAreaErase.Size = New System.Drawing.Size(128, 64)
        Me.ctlNoImageAreaErase.TabIndex = 30
        Me.ctlNoImageAreaErase.TitleText = "原稿外消去"
        '
        'ctlNegPosReverse
        '
        Me.ctlNegPosReverse.HelpText = "ネガポジ反転を設定します。"
        Me.ctlNegPosReverse.Location = New System.Drawing.Point(668, 76)
        Me.ctlNegPosReverse.Name = "ctlNegPosReverse"
        Me.ctlNegPosReverse.Size = New System.Drawing.Size(128, 64)
        Me.ctlNegPosReverse.TabIndex = 29
        Me.ctlNegPosReverse.TitleText = "ネガポジ反転"
        '
        'ctlDividedReading
        '
        Me.ctlDividedReading.HelpText = "連続読みを設定します。"
        Me.ctlDividedReading.Location = New System.Drawing.Point(272, 76)
        Me.ctlDividedReading.Name = "ctlDividedReading"
        Me.ctlDividedReading.Size = New System.Drawing.Size(128, 64)
        Me.ctlDividedReading.TabIndex = 28
        Me.ctlDividedReading.TitleText = "連続読み設定"
        '
        'ctlThick
        '
        Me.ctlThick.HelpText = ""
        Me.ctlThick.Location = New System.Drawing.Point(404, 76)
        Me.ctlThick.Name = "ctlThick"
        Me.ctlThick.Size = New System.Drawing.Size(128, 64)
        Me.ctlThick.TabIndex = 26
        Me.ctlThick.TitleText = "厚紙原稿"
        '
        'ctlFillImage
        '
        Me.ctlFillImage.HelpText = ""
        Me.ctlFillImage.Location = New System.Drawing.Point(140, 76)
        Me.ctlFillImage.Name = "ctlFillImage"
        Me.ctlFillImage.Size = New System.Drawing.Size(128, 64)
        Me.ctlFillImage.TabIndex = 24
        Me.ctlFillImage.TitleText = "全画面像"
        '
        'ctlBookCopy
        '
        Me.ctlBookCopy.CheckBoxText = "ブック連写"
        Me.ctlBookCopy.HelpText = ""
        Me.ctlBookCopy.Location = New System.Drawing.Point(4, 496)
        Me.ctlBookCopy.Name = "ctlBookCopy"
        Me.ctlBookCopy.Size = New System.Drawing.Size(360, 168)
        Me.ctlBookCopy.TabIndex = 21
        '
        'ctlZoom
        '
        Me.ctlZoom.Location = New System.Drawing.Point(456, 144)
        Me.ctlZoom.Name = "ctlZoom"
        Me.ctlZoom.Size = New System.Drawing.Size(352, 132)
        Me.ctlZoom.TabIndex = 23
        '
        'ctlSize
        '
        Me.ctlSize.Location = New System.Drawing.Point(372, 384)
        Me.ctlSize.Name = "ctlSize"
        Me.ctlSize.Size = New System.Drawing.Size(364, 164)
        Me.ctlSize.TabIndex = 19
        '
        'ctlErase
        '
        Me.ctlErase.HelpText = "枠消しを設定します。"
        Me.ctlErase.Location = New System.Drawing.Point(4, 236)
        Me.ctlErase.Name = "ctlErase"
        Me.ctlErase.Size = New System.Drawing.Size(352, 132)
        Me.ctlErase.TabIndex = 13
        '
        'ctlBrightness
        '
        Me.ctlBrightness.HelpText = "明度を設定します。"
        Me.ctlBrightness.Location = New System.Drawing.Point(140, 8)
        Me.ctlBrightness.Name = "ctlBrightness"
        Me.ctlBrightness.Size = New System.Drawing.Size(128, 64)
        Me.ctlBrightness.TabIndex = 1
        Me.ctlBrightness.TitleText = "明度"
        '
        'ctlOriginalImage
        '
        Me.ctlOriginalImage.HelpText = "原稿画質を設定します。"
        Me.ctlOriginalImage.Location = New System.Drawing.Point(536, 8)
        Me.ctlOriginalImage.Name = "ctlOriginalImage"
        Me.ctlOriginalImage.Size = New System.Drawing.Size(128, 64)
        Me.ctlOriginalImage.TabIndex = 14
        Me.ctlOriginalImage.TitleText = "原稿画質指定"
        '
        'ctlResolution
        '
        Me.ctlResolution.HelpText = "解像度を設定します。"
        Me.ctlResolution.Location = New System.Drawing.Point(8, 8)
        Me.ctlResolution.Name = "ctlResolution"
        Me.ctlResolution.Size = New System.Drawing.Size(128, 64)
        Me.ctlResolution.TabIndex = 0
        Me.ctlResolution.TitleText = "解像度"
        '
        'Splitter1
        '
        Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Splitter1.Location = New System.Drawing.Point(0, 120)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(820, 4)
        Me.Splitter1.TabIndex = 2
        Me.Splitter1.TabStop = False
        '
        'lstSetting
        '
        Me.lstSetting.BackColor = System.Drawing.SystemColors.Window
        Me.lstSetting.Dock = System.Windows.Forms.DockStyle.Top
        Me.lstSetting.Location = New System.Drawing.Point(0, 20)
        Me.lstSetting.Name = "lstSetting"
        Me.lstSetting.Size = New System.Drawing.Size(820, 100)
        Me.lstSetting.TabIndex = 1
        Me.lstSetting.UseCompatibleStateImageBehavior = False
        '
        'lblTitle
        '
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(820, 20)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "設定一覧"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ctlSharpNess
        '
        Me.ctlSharpNess.HelpText = "シャープネスを設定します。"
        Me.ctlSharpNess.Location = New System.Drawing.Point(344, 333)
        Me.ctlSharpNess.Name = "ctlSharpNess"
        Me.ctlSharpNess.Size = New System.Drawing.Size(128, 64)
        Me.ctlSharpNess.TabIndex = 108
        Me.ctlSharpNess.TitleText = "シャープネス"
        '
        'FScanSetting
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(836, 934)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.pnlHeader)
        Me.Controls.Add(Me.pnlRight)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.pnlBottom_No)
        Me.hlpComSetting.SetHelpKeyword(Me, "/data/ABU2_paperSetting.html#paper")
        Me.Name = "FScanSetting"
        Me.hlpComSetting.SetShowHelp(Me, True)
        Me.Text = "FSendDetailModeSetting"
        Me.pnlBottom_No.ResumeLayout(False)
        Me.pnlHeader.ResumeLayout(False)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.pnlSetting.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
