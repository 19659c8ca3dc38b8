' Builds and fills a scan-settings dialog for one program key. myInit stores the parameter, device
' and program-key objects, styles and centres the form, initialises every scan child control with
' the shared tooltip, and creates the summary list's five columns. ObjectToGUI copies the edited
' key's ScanConfiguration and JobCommonConfiguration values into those controls, then InitForm
' rebuilds the summary rows through the Disp methods, each of which funnels into
' CreateViewSubItem. Each row is tagged with its CConst.TypeProgramKey value, and the matching
' control's Tag gets a running index from myListIndex. The enable helpers grey rows by comparing a
' row's Tag text with a control Name, and ObjectToGUI relies on fields that myInit sets.
#Region " Option "

Option Strict On
Option Explicit On
Option Infer Off

#End Region

#Region " Import "

Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.UserControl
Imports CConst = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst

#End Region

Namespace GUI.Setting.Address.ProgramKey.Detail
Partial Public Class FScanSetting
	Inherits Form

#Region " Member "

	''' <summary>編集中のプログラムキー</summary>
	Public Property EditProgramKey() As CProgramKey
		Get
			Return myEditProgramKey
		End Get
		Set(ByVal value As CProgramKey)
			myEditProgramKey = value
		End Set
	End Property

	''' <summary>元のプログラムキー</summary>
	Public Property OriginalProgramKey() As CProgramKey
		Get
			Return myOriginalProgramKey
		End Get
		Set(ByVal value As CProgramKey)
			myOriginalProgramKey = value
		End Set
	End Property

#End Region 'Member

#Region "Initialize"

	''' <summary>
	''' GUI固有の初期化
	''' </summary>
	''' <param name="_Parent">親フォームのインスタンス</param>
	''' <param name="_ParameterInfo">メイン画面のパラメータ</param>
	''' <param name="_DeviceInfo">機器情報</param>
	''' <param name="_ProgramKey">プログラムキー設定</param>
	''' <remarks></remarks>
	Private Sub myInit(ByVal _Parent As Form, ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As CDevice, ByVal _ProgramKey As CProgramKey)

		'パラメータの設定
		myParameterInfo = _ParameterInfo
		' The device info must be stored before InitControl runs, because ctlSize reads the unit
		' type from myDeviceInfo.DeviceData during its initialisation.
		myDeviceInfo = _DeviceInfo
		' The key passed in becomes the object that ObjectToGUI reads and that EditProgramKey
		' returns.
		myEditProgramKey = _ProgramKey

		'メッセージボックス
		myMessageBox = New CMessageBox(myParameterInfo.MessageBoxTitle)

		'フォームのセットアップを行う
		Call CFormUtility.SetFormStyle(Me, _
			CFormUtility.FormSizeType.Size_600_440, _
			btnOK, btnCancel, Nothing, _
			ttpComSetting, hlpComSetting, myParameterInfo.HelpFolderPath, _
			True, False, True)

		'表示位置を親フォームの中央に設定する
		Call CFormUtility.SetFormPosition(_Parent, Me)

		'コントロールの初期化
		Call InitControl()

		'標準設定一覧エリアの表示項目を作成する
		Call AllInitialize()

		' Columns.Add appends, so each call adds five more columns. This setup therefore runs once
		' per form instance.
		Call InitListView(SCROLLBAR_WIDTH)

		'結合エラー結果を表示しない。
		Call VisibleCombinationErrorList(False)
		' The header panel is hidden together with the combination error list, so the form opens
		' showing only the settings and the summary list.
		pnlHeader.Visible = False
	End Sub

	''' <summary>
	''' コントロールの初期化処理.イベントメソッドの設定
	''' </summary>
	''' <remarks></remarks>
	Private Sub InitControl()

		'Enable機能ラジオボタンの設定
		Call CRadioButton.InitControl(rdoEntryOn_Acs, ttpComSetting)
		' Both Enable radio buttons share ttpComSetting with every other child control, so all
		' tooltips on the form come from one ToolTip instance.
		Call CRadioButton.InitControl(rdoEntryFalse_Acs, ttpComSetting)

		'スキャン解像度
		ctlResolution.InitControl(ttpComSetting)

		'スキャン ファイル形式
		ctlFileFormat.InitControl(Validater.DefAddress_ProgramKey, ttpComSetting, myParameterInfo)

		'スキャン 両面設定
		ctlDuplexMode.InitControl(ttpComSetting, myParameterInfo)

		'スキャン 原稿画質
		ctlOriginalImage.InitControl(ttpComSetting)

		'スキャン 自動カラー
		ctlAutoColor.InitControl(ttpComSetting)

		'スキャン 濃度(アナログ)
		ctlDensity.InitControl(ttpComSetting)

		'スキャン 地肌除去
		ctlBackDensity.InitControl(ttpComSetting)

		'スキャン 明るさ
		ctlBrightness.InitControl(ttpComSetting)

		'スキャン サイズ(原稿サイズ・読み取り範囲)
		ctlSize.InitControl(Validater.DefAddress_ProgramKey.ScanConfiguration.OriginalSize, _
			myDeviceInfo.DeviceData.WhatIsMyUnitType, CEnumDefine.NumericType.INT, myEditProgramKey)

		'スキャン 原稿の向き
		ctlOrientation.InitControl(myParameterInfo)

		'スキャン 全面塗りつぶし
		ctlFillImage.InitControl(ttpComSetting)

		'スキャン製本方向
		ctlBindDirection.InitControl(ttpComSetting, myParameterInfo)

		'スキャン 特殊
		ctlSpecial.InitControl(ttpComSetting)

		'スキャン 厚原稿
		ctlThick.InitControl(ttpComSetting)

		'スキャン 自動ページコピー
		ctlPageCopy.InitControl(ttpComSetting, myParameterInfo)

		'スキャン ズーム
		ctlZoom.InitControl(Validater.DefAddress_ProgramKey.ScanConfiguration.Zoom, ttpComSetting)

		'スキャン 分割読みこみ
		ctlDividedReading.InitControl(ttpComSetting)

		'スキャン ネガ／ポジ反転
		ctlNegPosReverse.InitControl(ttpComSetting)

		'スキャン 余白消去
		ctlNoImageAreaErase.InitControl(ttpComSetting)

		'スキャン シャープネス
		ctlSharpNess.InitControl(ttpComSetting)

	End Sub

	''' <summary>
	''' 標準設定一覧エリアの初期化
	''' </summary>
	''' <param name="intScrollBarWidth">垂直スクロールバーの幅</param>
	''' <remarks></remarks>
	Public Sub InitListView(ByVal intScrollBarWidth As Integer)

		'リストビュー幅を取得し、スクロールバー幅を減じる
		Dim dblWidth As Double = lstSetting.Width - intScrollBarWidth

		' Column widths are fixed shares of the usable width. For example, a 520-pixel list with a
		' 20-pixel scrollbar leaves 500, giving Status 50, Subject 50, Item 75 and Value 150.
		Dim intStatusWidth As Integer = CInt(dblWidth * 0.1)
		Dim intSubjectWidth As Integer = CInt(dblWidth * 0.1)
		Dim intItemWidth As Integer = CInt(dblWidth * 0.15)
		Dim intValueWidth As Integer = CInt(dblWidth * 0.3)
		' Result takes whatever is left (500 - 325 = 175 in that example), so CInt rounding in the
		' other columns never makes the total differ from the usable width.
		Dim intResultWidth As Integer = CInt(dblWidth) - (intStatusWidth + intSubjectWidth + intItemWidth + intValueWidth)

		' BeginUpdate and EndUpdate bracket the property changes and column additions so the list
		' redraws once instead of after each change.
		With lstSetting
			.BeginUpdate()

			.View = View.Details
			.MultiSelect = False
			.GridLines = True
			.CheckBoxes = False
			.HideSelection = False
			.HeaderStyle = ColumnHeaderStyle.Nonclickable
			.FullRowSelect = True
			.HoverSelection = False

			' Column order matches CreateViewSubItem: the item text is the edit status, followed
			' by sub-items for title, name, comparison value and an empty result.
			.Columns.Add(GetResource("ColumnName_Status"), _
						 intStatusWidth, HorizontalAlignment.Left)
			.Columns.Add(GetResource("ColumnName_Subject"), _
						 intSubjectWidth, HorizontalAlignment.Left)
			.Columns.Add(GetResource("ColumnName_Item"), _
						 intItemWidth, HorizontalAlignment.Left)
			.Columns.Add(GetResource("ColumnName_Value"), _
						 intValueWidth, HorizontalAlignment.Left)
			.Columns.Add(GetResource("ColumnName_Result"), _
						 intResultWidth, HorizontalAlignment.Left)

			.EndUpdate()
		End With
	End Sub

	''' <summary>
	''' ユーザーリソースから文字列を取得する
	''' </summary>
	''' <param name="strResource">リソースキー</param>
	''' <returns>取得した文字列</returns>
	''' <remarks></remarks>
	Private Function GetResource(ByVal strResource As String) As String
		Return CResource.GetResource(strResource, "", "")
	End Function

	''' <summary>
	''' Resets the row numbering and lists only the basic, original-direction and other groups. Rows
	''' appear in the order these three calls run.
	''' </summary>
	Private Sub InitForm()

		' The counter restarts at zero so that control Tags assigned by CreateViewSubItem count
		' from the first row added after this point.
		myListIndex = 0

		'基本機能項目の表示
		DispBasicSetting()

		'原稿方向
		DispOriginalSetting()

		'その他
		DispOtherSetting()

	End Sub

#Region "ヘッダーフッダー"

	''' <summary>
	''' ヘッダーフッダースタンプ情報
	''' </summary>
	''' <remarks></remarks>
	Private Sub DispHeaderFooterSetting()

		Dim strTitle As String = GetResource("ColumnName_CHeaderFooterStampEnable")
		' The same resource key supplies both the Subject and Item text, so the header/footer row
		' shows one label in both columns.
		Call CreateViewSubItem(strTitle, GetResource("ColumnName_CHeaderFooterStampEnable"), CConst.TypeProgramKey.ctlHeaderFooter)
	End Sub

#End Region 'ヘッダーフッダー

#Region "基本機能"

	''' <summary>
	''' 基本機能項目をリストに出力する
	''' </summary>
	''' <remarks></remarks>
	Private Sub DispBasicSetting()

		' Every row in this group shows this text in the Subject column.
		Dim strTitle As String = GetResource("ColumnTitleName_Basic")

		'解像度 ★
		Call CreateViewSubItem(strTitle, GetResource("ColumnName_Resolution"), CConst.TypeProgramKey.ctlResolution)

		'ファイル形式 ★
		If myEditProgramKey.WhatIsMySendGroup = CEnumDefine.SendGroupType.SCAN_TO_SEND Then
			' The file-format row is only listed when the send group is SCAN_TO_SEND; other groups
			' get no file-format row at all.
			Call CreateViewSubItem(strTitle, GetResource("ColumnName_FileFormat"), CConst.TypeProgramKey.ctlFileFormat)
		End If

		'両面 ★
		Call CreateViewSubItem(strTitle, GetResource("ColumnName_Duplex"), CConst.TypeProgramKey.ctlDuplexMode)

		'原稿種別 ★
		Call CreateViewSubItem(strTitle, GetResource("ColumnName_OriginalImage"), CConst.TypeProgramKey.ctlOriginalImage)

		'自動カラー★
		If myEditProgramKey.WhatIsMySendGroup = CEnumDefine.SendGroupType.SCAN_TO_SEND Then
			' Auto colour follows the same SCAN_TO_SEND rule as file format.
			Call CreateViewSubItem(strTitle, GetResource("ColumnName_AutoColor"), CConst.TypeProgramKey.ctlAutoColor)
		End If

		'濃度 ★
		Select Case myEditProgramKey.WhatIsMySendMode
			' For network-folder, WebDAV and local-HDD send modes, the density row appears only
			' when the target model is bizhub. For example, SCAN_TO_LOCAL_HDD on any other model
			' lists no density row, while every other send mode always lists it.
			Case CEnumDefine.SendModeType.SCAN_To_NETWORK_FOLDER, CEnumDefine.SendModeType.SCAN_TO_NETWORK_WebDAV, CEnumDefine.SendModeType.SCAN_TO_LOCAL_HDD
				If myEditProgramKey.WhatIsMyTargetModel = CEnumDefine.TargetModelType.bizhub Then
					Call CreateViewSubItem(strTitle, GetResource("ColumnName_Density"), CConst.TypeProgramKey.ctlDensity)
				End If
			Case Else
				Call CreateViewSubItem(strTitle, GetResource("ColumnName_Density"), CConst.TypeProgramKey.ctlDensity)
		End Select

		'地肌除去 ★
		Call CreateViewSubItem(strTitle, GetResource("ColumnName_BackDensity"), CConst.TypeProgramKey.ctlBackDensity)

		'画質調整(シャープネス) ★
		Call CreateViewSubItem(strTitle, GetResource("ColumnName_ImageAdjust_Sharpness"), CConst.TypeProgramKey.ctlSharpNess)

		'原稿サイズ
		Call CreateViewSubItem(strTitle, GetResource("ColumnName_Size"), CConst.TypeProgramKey.ctlSize)

	End Sub

#End Region '基本機能

#Region "用紙設定"
#End Region '用紙設定

#Region "おり方スタンプ(PDF暗号化)"
#End Region

#Region "合成スタンプ"
	Private Sub SetControlEnablePdfEncrypt(ByVal blnEnable As Boolean)


	End Sub
	''' <summary>
	''' スタンプ(日付、ページ番号、合成スタンプの各ラジオボタン)enable制御するか否か指定
	''' </summary>
	''' <param name="blnEnable"></param>
	''' <remarks></remarks>
	Private Sub SetAllEnablePrintOverLay(ByVal blnEnable As Boolean)

	End Sub

	''' <summary>
	''' Enable状態によりヘッダーフッダーEnable制御
	''' </summary>
	''' <param name="blnEnable"></param>
	''' <remarks></remarks>
	Private Sub SetEnablePrintOverLayHeaderFooter(ByVal blnEnable As Boolean)
		' The control is disabled and its summary row is greyed. Row Tags hold enum values, so
		' this only matches if the enum member name equals ctlHeaderFooter.Name.
		ctlHeaderFooter.Enabled = blnEnable

		Call SetEnableListItem(blnEnable, ctlHeaderFooter.Name)

	End Sub
#End Region '合成スタンプ

#Region "スキャン設定"
	''' <summary>
	''' ファイル形式がPdf、CompactPdfの場合、検索可能PDFのenable制御を行う
	''' </summary>
	''' <remarks></remarks>
	Private Sub SetControlEnablectlSearchablepdf_Searchablepdf()
		' An Integer used as a 0/1 flag: 1 when the selected file format is "Pdf" or "CompactPdf",
		' otherwise 0.
		Dim blnEnable As Integer
		'ファイル形式がPdf、CompactPdfの場合は、検索可能PDF設定可能
		If CStr(ctlFileFormat.cmbData.SelectedValue) <> "Pdf" _
				AndAlso CStr(ctlFileFormat.cmbData.SelectedValue) <> "CompactPdf" Then
			blnEnable = 0
		Else
			blnEnable = 1
		End If

		'検索可能PDF機能が使用可能 AND 検索可能PDFの言語が1件以上ある場合
		If blnEnable = 1 And myDeviceInfo.AdminDeviceInfo.EnableFunctionInfo2.FunctionBitStatus.IsSEARCHABLE_PDF _
			And myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.SearchablePdfLanguageList.Count > 0 Then
			'検索可能設定できる

			If CStr(ctlFileFormat.cmbData.SelectedValue) = "CompactPdf" Then
				'Type=CompactPdf選択されたとき
				ctlSearchablepdf.SetCtlSearchablepdfEnable(True, False)
			Else
				' "Pdf" passes (True, True) and "CompactPdf" passes (True, False), but only when
				' the device reports the searchable-PDF function and has at least one
				' searchable-PDF language.
				ctlSearchablepdf.SetCtlSearchablepdfEnable(True, True)
			End If

		Else
			' Reached for any non-PDF format, a missing device function, or an empty language
			' list. Because the condition uses And rather than AndAlso, the device-info chains are
			' read even when the format is not PDF.
			ctlSearchablepdf.SetCtlSearchablepdfEnable(False, False)
		End If

		' The row and the Detail label are greyed only when both checkboxes end up disabled; if
		' either checkbox is usable, the row stays active.
		If Not ctlSearchablepdf.chkSearchablepdf.Enabled And Not ctlSearchablepdf.chkOutlinePdf.Enabled Then
			Call SetEnableListItem(False, ctlSearchablepdf.Name)
			ctlSearchablepdf.lblDetail.Enabled = False
		Else
			Call SetEnableListItem(True, ctlSearchablepdf.Name)
			ctlSearchablepdf.lblDetail.Enabled = True
		End If
	End Sub
	''' <summary>
	''' ファイル形式がCompactPdfの場合、「アウトラインPDF」enable制御を行う
	''' </summary>
	''' <remarks></remarks>
	Private Sub SetControlEnablectlSearchablepdf_OutlinePdf()
		'ファイル形式がCompactPdfの場合は、「アウトラインPDF」設定可能
		If CStr(ctlFileFormat.cmbData.SelectedValue) = "CompactPdf" Then
			' The outline-PDF option is usable only for "CompactPdf"; plain "Pdf" and every other
			' format disable it.
			ctlSearchablepdf.SetCtlOutlinePdfEnable(True)
		Else
			ctlSearchablepdf.SetCtlOutlinePdfEnable(False)
		End If

		' This repeats the row rule of the searchable-PDF method. Both methods derive the row
		' state from the current checkbox states, so whichever runs last leaves a consistent row
		' colour.
		If Not ctlSearchablepdf.chkSearchablepdf.Enabled And Not ctlSearchablepdf.chkOutlinePdf.Enabled Then
			Call SetEnableListItem(False, ctlSearchablepdf.Name)
			ctlSearchablepdf.lblDetail.Enabled = False
		Else
			Call SetEnableListItem(True, ctlSearchablepdf.Name)
			ctlSearchablepdf.lblDetail.Enabled = True
		End If
	End Sub

	''' <summary>スタンプ(日付)の下の階層のenableを制御する</summary>
	Private Sub SetControlEnablePrintOverLay_Date(ByVal blnEnable As Boolean)

	End Sub

	''' <summary>スタンプ(ページ番号)の下の階層のenableを制御する</summary>
	Private Sub SetControlEnablePrintOverLay_Page(ByVal blnEnable As Boolean)

	End Sub

	''' <summary>スタンプ(合成スタンプ)の下の階層のenableを制御する</summary>
	Private Sub SetControlEnablePrintOverLay_Stamp(ByVal blnEnable As Boolean)

	End Sub

	''' <summary>追加４項目のControlをIsEnableによって制御する</summary>
	Private Sub SetControlEnable4AmountAdjust(ByVal blnEnable As Boolean, ByVal enmType As CConst.TypeProgramKey)

	End Sub

#End Region

#Region "標準設定一覧制御"

	''' <summary>
	''' 標準設定一覧の各項目のenableを設定する
	''' </summary>
	''' <param name="strTarget">対象項目名称</param>
	''' <remarks></remarks>
	Private Sub SetEnableListItem(ByVal blnEnabled As Boolean, ByVal strTarget As String)

		' Enabling only changes the text colour (WindowText or ControlDark); the ListViewItem
		' itself stays selectable.
		Dim item As ListViewItem
		For Each item In lstSetting.Items
			With item
				' Tag.ToString turns the stored enum into its member name, which is compared with
				' a control Name. Every row from CreateViewSubItem has a Tag, so this call does
				' not meet Nothing for those rows.
				If .Tag.ToString = strTarget Then
					If blnEnabled = True Then
						.ForeColor = SystemColors.WindowText
					Else
						.ForeColor = SystemColors.ControlDark
					End If
					' Stops at the first matching row, so if two rows shared a tag only the
					' earlier one would change.
					Exit For
				End If
			End With
		Next

	End Sub

	''' <summary>
	''' 標準設定一覧の各項目のenableを設定する
	''' </summary>
	''' <param name="strTarget">対象項目名称</param>
	''' <remarks></remarks>
	Private Sub SetEnablePrintOverLayListItem(ByVal blnEnabled As Boolean, ByVal strTarget As String)

		Dim item As ListViewItem
		For Each item In lstSetting.Items
			With item
				' The length check keeps Substring from throwing on tags shorter than the target.
				If .Tag.ToString.Length >= Len(strTarget) Then
					' This is a prefix match with no Exit For. For example, a target of
					' "ctlOverLay_D" recolours ctlOverLay_D, ctlOverLay_D_DateFormat,
					' ctlOverLay_D_PrintPos and every other row whose tag starts with it.
					If .Tag.ToString.Substring(0, Len(strTarget)) = strTarget Then

						If blnEnabled = True Then
							.ForeColor = SystemColors.WindowText
						Else
							.ForeColor = SystemColors.ControlDark
						End If
					End If
				End If
			End With
		Next

	End Sub

#End Region '標準設定一覧制御


#Region "原稿方向"

	''' <summary>
	''' 原稿方向項目をリストに出力する
	''' </summary>
	''' <remarks></remarks>
	Private Sub DispOriginalSetting()

		Dim strTitle As String = GetResource("ColumnTitleName_Original")

		'原稿の向き
		If myEditProgramKey.WhatIsMySendGroup = CEnumDefine.SendGroupType.SCAN_TO_SEND Then
			' The orientation row is listed only for SCAN_TO_SEND, matching the file-format and
			' auto-colour rules.
			Call CreateViewSubItem(strTitle, GetResource("ColumnName_Direction"), CConst.TypeProgramKey.ctlOrientation)
		End If

		'製本方向
		Call CreateViewSubItem(strTitle, GetResource("ColumnName_BindDirection"), CConst.TypeProgramKey.ctlBindDirection)

		' The special-original row is listed only for the INTERNET_FAX_SEND group, so no single
		' send group lists both this row and the orientation row.
		If myEditProgramKey.WhatIsMySendGroup = CEnumDefine.SendGroupType.INTERNET_FAX_SEND Then
			Call CreateViewSubItem(strTitle, GetResource("ColumnName_Supecial"), CConst.TypeProgramKey.ctlSpecial)
		End If
	End Sub
#End Region '原稿方向

#Region "その他"

	''' <summary>
	''' その他項目をリストに出力する
	''' </summary>
	''' <remarks></remarks>
	Private Sub DispOtherSetting()

		' Divided reading is the only row in the Other group and is added unconditionally.
		Dim strTitle As String = GetResource("ColumnTitleName_Other")
		'分割読み込み ★
		Call CreateViewSubItem(strTitle, GetResource("ColumnName_DividedReading"), CConst.TypeProgramKey.ctlDividedReading)
	End Sub
#End Region 'その他

#Region "日付スタンプ"
	''' <summary>
	'''  日付スタンプ項目をリストに出力する
	''' </summary>
	''' <remarks></remarks>
	Private Sub DispSOVLDateSetting()

		' The enable resource serves as both group title and first item name. Every row in this
		' group therefore shows the date-stamp enable label in its Subject column.
		Dim strTitle As String = GetResource("ColumnName_DateStampEnable")

		'スタンプ種別：日付
		Call CreateViewSubItem(strTitle, GetResource("ColumnName_DateStampEnable"), CConst.TypeProgramKey.ctlOverLay_D)

		'スタンプ文字列：日付フォーマット
		Call CreateViewSubItem(strTitle, GetResource("ColumnName_DateStampDateType"), CConst.TypeProgramKey.ctlOverLay_D_DateFormat)

		'スタンプ文字列：時刻フォーマット
		Call CreateViewSubItem(strTitle, GetResource("ColumnName_DateStampTimeType"), CConst.TypeProgramKey.ctlOverLay_D_TimeFormat)

		'スタンプを押す頁
		Call CreateViewSubItem(strTitle, GetResource("ColumnName_DateStampOnly1stPage"), CConst.TypeProgramKey.ctlOverLay_D_PrintPage)

		'スタンプの濃度/色
		Call CreateViewSubItem(strTitle, GetResource("ColumnName_DateStampColor"), CConst.TypeProgramKey.ctlOverLay_D_Color)

		'文字の大きさ
		Call CreateViewSubItem(strTitle, GetResource("ColumnName_DateStampCharacterPoint"), CConst.TypeProgramKey.ctlOverLay_D_FontSize)

		'文字の書体
		Call CreateViewSubItem(strTitle, GetResource("ColumnName_PageStampCharacterType"), CConst.TypeProgramKey.ctlOverLay_D_FontType)

		'印字位置
		Call CreateViewSubItem(strTitle, GetResource("ColumnName_DateStampPosition"), CConst.TypeProgramKey.ctlOverLay_D_PrintPos)

		'左右微調整ON/OFF
		Call CreateViewSubItem(strTitle, GetResource("ColumnName_DateStampHorizontalEnable"), CConst.TypeProgramKey.ctlOverLay_D_SetAdjustLR)

		'左右微調整
		Call CreateViewSubItem(strTitle, GetResource("ColumnName_DateStampHorizontal"), CConst.TypeProgramKey.ctlOverLay_D_AmountAdjustLR)

		'上下微調整ON/OFF
		Call CreateViewSubItem(strTitle, GetResource("ColumnName_DateStampVerticalEnable"), CConst.TypeProgramKey.ctlOverLay_D_SetAdjustTB)

		'上下微調整
		Call CreateViewSubItem(strTitle, GetResource("ColumnName_DateStampVertical"), CConst.TypeProgramKey.ctlOverLay_D_AmountAdjustTB)

	End Sub

#End Region '日付スタンプ

#Region "ページ番号"

	''' <summary>
	''' ページ番号項目をリストに出力する
	''' </summary>
	''' <remarks></remarks>
	Private Sub DispSOVLPageSetting()

		' The page-number group follows the same layout as the date-stamp group: the enable label
		' as title, the enable row first, then the detail and adjustment rows.
		Dim strTitle As String = GetResource("ColumnName_PageStampEnable")

		'印字内容：
		Call CreateViewSubItem(strTitle, GetResource("ColumnName_PageStampEnable"), CConst.TypeProgramKey.ctlOverLay_P)

		'ページ番号をつけるページ：開始ページ
		Call CreateViewSubItem(strTitle, GetResource("ColumnName_PageStampStartPage"), CConst.TypeProgramKey.ctlOverLay_P_StartPage)
		'ページ番号をつけるページ：章開始ページ
		Call CreateViewSubItem(strTitle, GetResource("ColumnName_PageStampStartChapter"), CConst.TypeProgramKey.ctlOverLay_P_StartChapter)
		'多機能選択キー
		Call CreateViewSubItem(strTitle, GetResource("ColumnName_PageStampType"), CConst.TypeProgramKey.ctlOverLay_P_PageKind)
		'スタンプの濃度/色
		Call CreateViewSubItem(strTitle, GetResource("ColumnName_PageStampColor"), CConst.TypeProgramKey.ctlOverLay_P_Color)
		'文字の大きさ
		Call CreateViewSubItem(strTitle, GetResource("ColumnName_PageStampCharacterPoint"), CConst.TypeProgramKey.ctlOverLay_P_FontSize)
		'文字の書体
		Call CreateViewSubItem(strTitle, GetResource("ColumnName_PageStampCharacterType"), CConst.TypeProgramKey.ctlOverLay_P_FontType)
		'印字位置
		Call CreateViewSubItem(strTitle, GetResource("ColumnName_PageStampPosition"), CConst.TypeProgramKey.ctlOverLay_P_PrintPos)

		'左右微調整ON/OFF
		Call CreateViewSubItem(strTitle, GetResource("ColumnName_PageStampHorizontalEnable"), CConst.TypeProgramKey.ctlOverLay_P_SetAdjustLR)
		'左右微調整
		Call CreateViewSubItem(strTitle, GetResource("ColumnName_PageStampHorizontal"), CConst.TypeProgramKey.ctlOverLay_P_AmountAdjustLR)
		'上下微調整ON/OFF
		Call CreateViewSubItem(strTitle, GetResource("ColumnName_PageStampVerticalEnable"), CConst.TypeProgramKey.ctlOverLay_P_SetAdjustTB)
		'上下微調整
		Call CreateViewSubItem(strTitle, GetResource("ColumnName_PageStampVertical"), CConst.TypeProgramKey.ctlOverLay_P_AmountAdjustTB)
	End Sub
#End Region  'ページ番号の

#Region "合成スタンプ"

	''' <summary>
	''' 合成スタンプをリストに出力する
	''' </summary>
	''' <remarks></remarks>
	Private Sub DispSOVLStampSetting()

		' The composite-stamp group uses the same title-and-first-row pattern as the date and
		' page-number groups.
		Dim strTitle As String = GetResource("ColumnName_CStampEnable")

		'印字内容：
		Call CreateViewSubItem(strTitle, GetResource("ColumnName_CStampEnable"), CConst.TypeProgramKey.ctlOverLay_S)

		'ユーザー設定登録No.
		Call CreateViewSubItem(strTitle, GetResource("ColumnName_CStampTypeSelect"), CConst.TypeProgramKey.ctlOverLay_S_TypeSelect)
		'スタンプ画像の選択：
		Call CreateViewSubItem(strTitle, GetResource("ColumnName_CStampType"), CConst.TypeProgramKey.ctlOverLay_S_StampType)
		'ユーザー基本定型：
		Call CreateViewSubItem(strTitle, GetResource("ColumnName_CStampTypeUser"), CConst.TypeProgramKey.ctlOverLay_S_StampTypeUser)
		'スタンプの濃度/色
		Call CreateViewSubItem(strTitle, GetResource("ColumnName_CStampColor"), CConst.TypeProgramKey.ctlOverLay_S_Color)
		'スタンプを押す頁
		Call CreateViewSubItem(strTitle, GetResource("ColumnName_CStampOnly1stPage"), CConst.TypeProgramKey.ctlOverLay_S_PrintPage)
		'文字の大きさ
		Call CreateViewSubItem(strTitle, GetResource("ColumnName_CStampCharacterSize"), CConst.TypeProgramKey.ctlOverLay_S_FontSize)
		'印字位置
		Call CreateViewSubItem(strTitle, GetResource("ColumnName_CStampPosition"), CConst.TypeProgramKey.ctlOverLay_S_PrintPos)

		'左右微調整ON/OFF
		Call CreateViewSubItem(strTitle, GetResource("ColumnName_CStampHorizontalEnable"), CConst.TypeProgramKey.ctlOverLay_S_SetAdjustLR)
		'左右微調整
		Call CreateViewSubItem(strTitle, GetResource("ColumnName_CStampHorizontal"), CConst.TypeProgramKey.ctlOverLay_S_AmountAdjustLR)
		'上下微調整ON/OFF
		Call CreateViewSubItem(strTitle, GetResource("ColumnName_CStampVerticalEnable"), CConst.TypeProgramKey.ctlOverLay_S_SetAdjustTB)
		'上下微調整
		Call CreateViewSubItem(strTitle, GetResource("ColumnName_CStampVertical"), CConst.TypeProgramKey.ctlOverLay_S_AmountAdjustTB)
	End Sub

#End Region '合成スタンプの

	''' <summary>新しい項目をリストに追加する</summary>
	''' <param name="strTitle">項目大分類名</param>
	''' <param name="strName">項目中分類名</param>
	''' <param name="enmType">項目小分類名</param>
	''' <remarks></remarks>
	Private Sub CreateViewSubItem(ByVal strTitle As String, ByVal strName As String, ByVal enmType As CConst.TypeProgramKey)

		'表示データ と 表示データ保存データ
		Dim strDisp As String = GetDisplayData(enmType)
		' The display value and the default value are both passed to GetEditMode, whose result
		' becomes the Status column text of the new row.
		Dim strDispBk As String = GetDefaultData(enmType)

		'比較結果
		Dim strComparison As String = GetDisplayValue(enmType)

		'新しく項目を追加する
		Dim Item As ListViewItem = lstSetting.Items.Add(GetEditMode(strDisp, strDispBk))
		' Sub-items are added in column order after the Status text: Subject, Item, Value, then an
		' empty Result cell.
		With Item
			With .SubItems
				.Add(strTitle)
				.Add(strName)
				.Add(strComparison)
				.Add("")
			End With
			' The row keeps the enum value itself; the enable helpers compare its ToString form
			' with control Names.
			.Tag = enmType
		End With

		'ItemNoを採番する
		With GetControl(enmType)
			' The control linked to this row gets the row's running number as a string. That
			' number equals the row's position only if the list was empty when myListIndex was
			' last reset.
			.Tag = myListIndex.ToString
			myListIndex += 1
		End With

	End Sub

#End Region 'Initialize

#Region "オブジェクトデータの変換"

	''' <summary>
	''' オブジェクトデータをGUI(画面のコントロール)に反映する
	''' </summary>
	''' <remarks></remarks>
	Private Sub ObjectToGUI()

		'コンボの選択肢を作成する
		Call InitCombo()


		'編集中データ(_Detail)のインスタンス
		With myEditProgramKey

			' The send group is read once and passed to every SetData call whose display depends
			' on it.
			Dim enmSendGroup As CEnumDefine.SendGroupType = .WhatIsMySendGroup

			'スキャン 基本機能項目

			'スキャン 原稿サイズ・ズーム
			With .ScanConfiguration

				' Each SetData call receives raw values from ScanConfiguration. Resolution and
				' original image pass their Type member rather than the whole object.
				ctlResolution.SetData(.Resolution.Type)
				ctlFileFormat.SetData(.FileFormat, .OutputPageMode, .PageUnit, enmSendGroup)
				ctlDuplexMode.SetData(.IsDuplexMode, .IsCoverAndDuplex, enmSendGroup)
				ctlOriginalImage.SetData(.OriginalImage.Type)
				' ctlSize receives both the device info and the whole edited key, not just the
				' size object, so its display can take them into account.
				ctlSize.SetData(.OriginalSize, myDeviceInfo, myEditProgramKey)
			End With

			'スキャン 詳細設定項目
			With .JobCommonConfiguration

				'スキャン カラー/白黒
				With .ColorInfo
					' The auto-colour control gets both the auto flag and the colour mode in a
					' single call.
					ctlAutoColor.SetData(.IsAutoInfo, .Mode)
				End With

				'スキャン 画質調整
				With .ImageAdjust
					ctlDensity.SetData(.Density)
					' Background removal takes three values from ImageAdjust: adjustment mode,
					' auto-exposure flag and background density.
					ctlBackDensity.SetData(.GroundAdjustmentMode, .IsAutoExpo, .BackGroundDensity)

					ctlSharpNess.SetData(.Sharpness)
				End With
			End With

			'スキャン 原稿方向
			With .ScanConfiguration

				'スキャン 原稿の向き
				ctlOrientation.SetData(.OriginalOrientation.Direction)

				'スキャン 製本方向
				ctlBindDirection.SetData(.Bind.IsAutoInfo, .Bind.Direction, enmSendGroup)

				' The special-original mode and thick-original flag are loaded into their controls
				' in the same pass as the other original-direction values.
				ctlSpecial.SetData(.SpecialOriginModeType)

				ctlThick.SetData(.IsThick)

				'スキャン 分割読みこみ
				ctlDividedReading.SetData(.IsDividedReading)

			End With

			'画面全体を初期化する
			Call InitForm()

			' Both radio buttons are set explicitly so exactly one is checked, whichever value
			' IsEnableScanSetting holds.
			rdoEntryOn_Acs.Checked = .IsEnableScanSetting
			rdoEntryFalse_Acs.Checked = Not .IsEnableScanSetting

			'アドレス帳_他のモードENABLE設定への対応
			SetEnableSetting(.IsEnableScanSetting)

			'暗号化
			If (.ScanConfiguration.FileFormat = "Pdf") _
				OrElse (.ScanConfiguration.FileFormat = "CompactPdf") Then
				' Encryption settings are enabled only when the file format is "Pdf" or
				' "CompactPdf" and scan settings are enabled; every other combination passes
				' False.
				If .IsEnableScanSetting Then

					Call SetControlEnablePdfEncrypt(True)
				Else
					Call SetControlEnablePdfEncrypt(False)
				End If

			Else
				Call SetControlEnablePdfEncrypt(False)
			End If
			' Runs last, after every control holds its loaded value and the summary list has been
			' rebuilt.
			AddHandlerProcess()

		End With
	End Sub

#End Region 'オブジェクトデータの変換

End Class
End Namespace
