' Maps each program-key function to two strings: its default value taken from the original
' program-key settings, and the display text shown by the matching editor control on the form.
' GetDefaultData reads myOriginalProgramKey and either copies one property or asks the function's
' control to pack several related properties through CreateValueList. GetDisplayValue asks the
' same control for its text with GetText, passing the ON, OFF, AUTO or no-setting wording held in
' myParameterInfo. Both methods dispatch on CConst.TypeProgramKey with parallel Select Case
' blocks, so a new function needs a case in each. A key that neither block lists yields an empty
' string.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Library
Imports CConst = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.[IF].[Function]
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.Common.EditBox
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.Common.Detail
Namespace GUI.Setting.Address.ProgramKey.Detail

	Partial Public Class FScanSetting
		Inherits System.Windows.Forms.Form

#Region "表示更新"

		''' --------------------------------------------------------
		''' <summary>
		''' その機能の初期値を取得します。
		''' </summary>
		''' <param name="enmType"></param>
		''' <remarks></remarks>
		''' <history>
		'''   2006.03.23
		'''     ファイルフォーマットの追加に伴う修正。
		''' </history>
		''' --------------------------------------------------------
		Private Function GetDefaultData(ByVal enmType As CConst.TypeProgramKey) As String

			' Stays empty for any key not listed below, and for ctlFillImage, whose case assigns
			' nothing, so callers get "" rather than an error for those keys.
			Dim sDef As String = ""
			' Defaults come from the settings object held in myOriginalProgramKey, not from the
			' current state of the controls. The values here therefore reflect what was loaded,
			' whatever the user has edited since.
			Dim oSetting As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey = myOriginalProgramKey

			' Single-field functions copy one property straight into sDef. Multi-field functions
			' let their own control's CreateValueList combine the fields, so the combined format
			' is defined by that control and must match what it later parses or compares.
			Select Case enmType
				Case CConst.TypeProgramKey.ctlResolution           '解像度
					sDef = oSetting.ScanConfiguration.Resolution.Type
				Case CConst.TypeProgramKey.ctlFileFormat            'ファイルフォーマット
					'Change Start 2006/03/23
					sDef = ctlFileFormat.CreateValueList(oSetting.ScanConfiguration.FileFormat _
																, oSetting.ScanConfiguration.OutputPageMode)
					'Change End   2006/03/23
				Case CConst.TypeProgramKey.ctlSearchablepdf         '検索可能 PDF
					' Searchable PDF packs four values. The outline flag is read from
					' ScanConfiguration itself, not from the SearchablePdf block like the other
					' three.
					sDef = ctlSearchablepdf.CreateValueList(oSetting.ScanConfiguration.SearchablePdf.IsEnable _
																, oSetting.ScanConfiguration.SearchablePdf.SelectLanguage _
																, oSetting.ScanConfiguration.SearchablePdf.IsDirectionCorrectionSetting _
																	, oSetting.ScanConfiguration.IsOutlinePdf)
				Case CConst.TypeProgramKey.ctlDuplexMode          '両面
					' Duplex is defined by two flags together: the duplex flag and the
					' cover-and-duplex flag.
					sDef = ctlDuplexMode.CreateValueList(oSetting.ScanConfiguration.IsDuplexMode _
					 , oSetting.ScanConfiguration.IsCoverAndDuplex)
				Case CConst.TypeProgramKey.ctlOriginalImage       '原稿画像の種類
					sDef = oSetting.ScanConfiguration.OriginalImage.Type

				Case CConst.TypeProgramKey.ctlAutoColor           '自動カラー
					' Colour settings live under JobCommonConfiguration, not ScanConfiguration.
					' The auto flag and the fixed colour mode are packed together.
					sDef = ctlAutoColor.CreateValueList(oSetting.JobCommonConfiguration.ColorInfo.IsAutoInfo _
							, oSetting.JobCommonConfiguration.ColorInfo.Mode)
				Case CConst.TypeProgramKey.ctlDensity             '濃度
					sDef = oSetting.JobCommonConfiguration.ImageAdjust.Density

				Case CConst.TypeProgramKey.ctlBackDensity         '地肌濃度
					' Background density needs the ground adjustment mode, the auto exposure flag
					' and the density level in that order, matching the CreateValueList
					' parameters.
					sDef = ctlBackDensity.CreateValueList(oSetting.JobCommonConfiguration.ImageAdjust.GroundAdjustmentMode _
							, oSetting.JobCommonConfiguration.ImageAdjust.IsAutoExpo _
							, oSetting.JobCommonConfiguration.ImageAdjust.BackGroundDensity)
				Case CConst.TypeProgramKey.ctlBrightness          '明るさ
					sDef = oSetting.JobCommonConfiguration.ImageAdjust.Brightness

				Case CConst.TypeProgramKey.ctlSize                '等倍、サイズ
					' Original size carries the auto flag, the standard size code, the feed
					' direction and the custom X and Y dimensions. The dimensions are passed even
					' when a standard size code applies.
					sDef = _
						ctlSize.CreateValueList(oSetting.ScanConfiguration.OriginalSize.IsAutoInfo _
							, oSetting.ScanConfiguration.OriginalSize.SizeCode _
							, oSetting.ScanConfiguration.OriginalSize.FeedDirection _
							, oSetting.ScanConfiguration.OriginalSize.Dimension.X _
							, oSetting.ScanConfiguration.OriginalSize.Dimension.Y)

				Case CConst.TypeProgramKey.ctlOrientation         '原稿の向き
					sDef = oSetting.ScanConfiguration.OriginalOrientation.Direction

				' No assignment is made here, so the default for this key is the initial empty
				' string. GetDisplayValue still reads its control.
				Case CConst.TypeProgramKey.ctlFillImage           '原稿サイズのすきまを塗りつぶす
					'未使用

				Case CConst.TypeProgramKey.ctlBindDirection       '製本モード
					' Binding combines the auto-detect flag with the fixed binding direction.
					sDef = ctlBindDirection.CreateValueList(oSetting.ScanConfiguration.Bind.IsAutoInfo _
											, oSetting.ScanConfiguration.Bind.Direction)

				Case CConst.TypeProgramKey.ctlSpecial             '特殊原稿
					sDef = oSetting.ScanConfiguration.SpecialOriginModeType

				Case CConst.TypeProgramKey.ctlThick               '厚い原稿
					sDef = oSetting.ScanConfiguration.IsThick

				Case CConst.TypeProgramKey.ctlBookCopy            'ブックコピー
					' Book copy adds the centre erase width from OriginalErase as a fourth value.
					' Page copy below uses the same three BookCopy fields without it.
					sDef = ctlBookCopy.CreateValueList(oSetting.ScanConfiguration.BookCopy.IsEnable _
							, oSetting.ScanConfiguration.BookCopy.BookCopyType _
							, oSetting.ScanConfiguration.BookCopy.Bind _
							, oSetting.ScanConfiguration.OriginalErase.Center)
				Case CConst.TypeProgramKey.ctlPageCopy            'ページコピー
					sDef = ctlPageCopy.CreateValueList(oSetting.ScanConfiguration.BookCopy.IsEnable _
							, oSetting.ScanConfiguration.BookCopy.BookCopyType _
							, oSetting.ScanConfiguration.BookCopy.Bind)

				Case CConst.TypeProgramKey.ctlZoom                '倍率
					' Zoom carries the auto flag and separate X and Y ratios, so non-uniform
					' scaling is represented.
					sDef = ctlZoom.CreateValueList(oSetting.ScanConfiguration.Zoom.IsAutoInfo _
							, oSetting.ScanConfiguration.Zoom.XYZoom.X _
							, oSetting.ScanConfiguration.Zoom.XYZoom.Y)
				Case CConst.TypeProgramKey.ctlDividedReading      '分離して読む
					sDef = oSetting.ScanConfiguration.IsDividedReading

				Case CConst.TypeProgramKey.ctlNegPosReverse       'ネガポジ反転
					sDef = oSetting.ScanConfiguration.IsNegPosReverse

				Case CConst.TypeProgramKey.ctlNoImageAreaErase    '画像無し部分消去
					sDef = oSetting.ScanConfiguration.IsNoImageAreaErase

				Case CConst.TypeProgramKey.ctlErase               '消去幅
					' The frame-erase flag is followed by the margin strings. Each margin is run
					' through CDbl and ToString so that numerically equal texts such as "5.0" and
					' "5" produce the same default text.
					sDef = ctlErase.CreateValueList(oSetting.ScanConfiguration.OriginalErase.IsFrameErase _
							, IIf(oSetting.ScanConfiguration.OriginalErase.Top.Equals(""), "", CDbl(oSetting.ScanConfiguration.OriginalErase.Top).ToString).ToString _
							, IIf(oSetting.ScanConfiguration.OriginalErase.Bottom.Equals(""), "", CDbl(oSetting.ScanConfiguration.OriginalErase.Bottom).ToString).ToString _
							, IIf(oSetting.ScanConfiguration.OriginalErase.Left.Equals(""), "", CDbl(oSetting.ScanConfiguration.OriginalErase.Left).ToString).ToString _
							, IIf(oSetting.ScanConfiguration.OriginalErase.Right.Equals(""), "", CDbl(oSetting.ScanConfiguration.OriginalErase.Right).ToString).ToString _
							, IIf(oSetting.ScanConfiguration.OriginalErase.Top.Equals(""), "", CDbl(oSetting.ScanConfiguration.OriginalErase.Top).ToString).ToString)

				Case CConst.TypeProgramKey.ctlStamp               '削除予定
					sDef = oSetting.ScanConfiguration.IsDoneStamp

				Case CConst.TypeProgramKey.ctlStampComposit       'スタンプ合成
					sDef = oSetting.ScanConfiguration.PdfMergeType

				Case CConst.TypeProgramKey.ctlOverLay_D           '日付印字
					sDef = oSetting.PrintConfiguration.TextPrintInfo.DateStamp.IsEnable

				Case CConst.TypeProgramKey.ctlOverLay_D_DateFormat  '日付形式
					sDef = oSetting.PrintConfiguration.TextPrintInfo.DateStamp.DateType

				Case CConst.TypeProgramKey.ctlOverLay_D_TimeFormat   '時刻形式
					sDef = oSetting.PrintConfiguration.TextPrintInfo.DateStamp.TimeType

				Case CConst.TypeProgramKey.ctlOverLay_D_PrintPage    'スタンプを印字するページ
					sDef = oSetting.PrintConfiguration.TextPrintInfo.DateStamp.Only1stPage

				Case CConst.TypeProgramKey.ctlOverLay_D_Color        '印字色
					sDef = oSetting.PrintConfiguration.TextPrintInfo.DateStamp.Color

				Case CConst.TypeProgramKey.ctlOverLay_D_FontSize     'フォントサイズ
					sDef = oSetting.PrintConfiguration.TextPrintInfo.DateStamp.CharacterPoint

				Case CConst.TypeProgramKey.ctlOverLay_D_FontType     '日付形式
					sDef = oSetting.PrintConfiguration.TextPrintInfo.DateStamp.CharacterType

				Case CConst.TypeProgramKey.ctlOverLay_D_PrintPos     '印字位置
					sDef = oSetting.PrintConfiguration.TextPrintInfo.DateStamp.Position

				Case CConst.TypeProgramKey.ctlOverLay_D_SetAdjustLR  '調整　選択ＬＲ
					' The horizontal direction is used only when adjustment is enabled and a
					' direction is set. Otherwise the Boolean False is assigned, which VB converts
					' to the string "False". The default is therefore a direction string or
					' "False".
					If oSetting.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Horizontal.IsEnable AndAlso oSetting.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Horizontal.Direction <> "" Then
						sDef = oSetting.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Horizontal.Direction
					Else
						sDef = False
					End If
				Case CConst.TypeProgramKey.ctlOverLay_D_AmountAdjustLR      '調整量　ＬＲ
					' An empty amount stays empty. Otherwise it is normalised through CDbl, for
					' example "2.50" becomes "2.5". CDbl parses with the current culture's decimal
					' separator.
					If (oSetting.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Horizontal.Value.Equals("")) Then
						sDef = ""
					Else
						sDef = CDbl(oSetting.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Horizontal.Value).ToString
					End If

				' Same rule as the horizontal selection above, applied to vertical adjustment of
				' the date stamp.
				Case CConst.TypeProgramKey.ctlOverLay_D_SetAdjustTB   '調整　選択ＴＢ
					If oSetting.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Vertical.IsEnable AndAlso oSetting.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Vertical.Direction <> "" Then
						sDef = oSetting.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Vertical.Direction
					Else
						sDef = False
					End If

				' Same empty-or-normalised rule as the horizontal amount, for the vertical amount.
				Case CConst.TypeProgramKey.ctlOverLay_D_AmountAdjustTB      '調整量　上下
					If (oSetting.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Vertical.Value.Equals("")) Then
						sDef = ""
					Else
						sDef = CDbl(oSetting.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Vertical.Value).ToString
					End If

				' The page-number stamp group repeats the date stamp pattern, with start page and
				' start chapter in place of the date and time formats.
				Case CConst.TypeProgramKey.ctlOverLay_P         'ページ印字
					sDef = oSetting.PrintConfiguration.TextPrintInfo.PageStamp.IsEnable
				Case CConst.TypeProgramKey.ctlOverLay_P_StartPage   '開始ページ
					sDef = oSetting.PrintConfiguration.TextPrintInfo.PageStamp.StartPage

				Case CConst.TypeProgramKey.ctlOverLay_P_StartChapter '開始章
					sDef = oSetting.PrintConfiguration.TextPrintInfo.PageStamp.StartChapter

				Case CConst.TypeProgramKey.ctlOverLay_P_PageKind    'ページスタンプ種類
					sDef = oSetting.PrintConfiguration.TextPrintInfo.PageStamp.Type

				Case CConst.TypeProgramKey.ctlOverLay_P_Color       'ページスタンプ色
					sDef = oSetting.PrintConfiguration.TextPrintInfo.PageStamp.Color

				Case CConst.TypeProgramKey.ctlOverLay_P_FontSize     'フォントサイズ
					sDef = oSetting.PrintConfiguration.TextPrintInfo.PageStamp.CharacterPoint
				Case CConst.TypeProgramKey.ctlOverLay_P_FontType     '書式
					sDef = oSetting.PrintConfiguration.TextPrintInfo.PageStamp.CharacterType
				Case CConst.TypeProgramKey.ctlOverLay_P_PrintPos     '印字位置
					sDef = oSetting.PrintConfiguration.TextPrintInfo.PageStamp.Position

				Case CConst.TypeProgramKey.ctlOverLay_P_SetAdjustLR  '調整　選択ＬＲ
					' Yields the page stamp's horizontal direction when enabled and set, otherwise
					' "False", as for the date stamp.
					If oSetting.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Horizontal.IsEnable AndAlso oSetting.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Horizontal.Direction <> "" Then
						sDef = oSetting.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Horizontal.Direction
					Else
						sDef = False
					End If
				Case CConst.TypeProgramKey.ctlOverLay_P_AmountAdjustLR  '調整量　ＬＲ
					' The page stamp's horizontal amount: empty stays empty, otherwise it is
					' reformatted through CDbl.
					If (oSetting.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Horizontal.Value.Equals("")) Then
						sDef = ""
					Else
						sDef = CDbl(oSetting.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Horizontal.Value).ToString
					End If

				Case CConst.TypeProgramKey.ctlOverLay_P_SetAdjustTB  '調整　選択ＴＢ
					' Yields the vertical direction for the page stamp, or "False" when disabled
					' or unset.
					If oSetting.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Vertical.IsEnable AndAlso oSetting.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Vertical.Direction <> "" Then
						sDef = oSetting.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Vertical.Direction
					Else
						sDef = False
					End If
				Case CConst.TypeProgramKey.ctlOverLay_P_AmountAdjustTB       '調整量　ＴＢ
					' The page stamp's vertical amount is normalised the same way as the other
					' amounts.
					If (oSetting.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Vertical.Value.Equals("")) Then
						sDef = ""
					Else
						sDef = CDbl(oSetting.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Vertical.Value).ToString
					End If

				' The general stamp group follows the same shape, plus a type selector and a
				' downloaded stamp identifier.
				Case CConst.TypeProgramKey.ctlOverLay_S         'スタンプ印字
					sDef = oSetting.PrintConfiguration.TextPrintInfo.Stamp.IsEnable
				Case CConst.TypeProgramKey.ctlOverLay_S_TypeSelect    'スタンプ種類選択
					sDef = oSetting.PrintConfiguration.TextPrintInfo.Stamp.TypeSelect
				Case CConst.TypeProgramKey.ctlOverLay_S_StampTypeUser     'ダウンロードスタンプ
					sDef = oSetting.PrintConfiguration.TextPrintInfo.Stamp.DownloadFileID
				Case CConst.TypeProgramKey.ctlOverLay_S_StampType   'スタンプの種類
					sDef = oSetting.PrintConfiguration.TextPrintInfo.Stamp.Type
				Case CConst.TypeProgramKey.ctlOverLay_S_Color   '印字色
					sDef = oSetting.PrintConfiguration.TextPrintInfo.Stamp.Color
				Case CConst.TypeProgramKey.ctlOverLay_S_PrintPage       'スタンプを印字するページ
					sDef = oSetting.PrintConfiguration.TextPrintInfo.Stamp.Only1stPage
				Case CConst.TypeProgramKey.ctlOverLay_S_FontSize     'フォントサイズ
					' The general stamp reads CharacterSize, whereas the date and page stamps read
					' CharacterPoint for their font size.
					sDef = oSetting.PrintConfiguration.TextPrintInfo.Stamp.CharacterSize
				Case CConst.TypeProgramKey.ctlOverLay_S_PrintPos    '印字位置
					sDef = oSetting.PrintConfiguration.TextPrintInfo.Stamp.Position

				Case CConst.TypeProgramKey.ctlOverLay_S_SetAdjustLR  '調整　選択ＬＲ
					' Yields the general stamp's horizontal direction only when enabled and
					' non-empty, otherwise "False".
					If oSetting.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Horizontal.IsEnable AndAlso oSetting.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Horizontal.Direction <> "" Then
						sDef = oSetting.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Horizontal.Direction
					Else
						sDef = False
					End If
				Case CConst.TypeProgramKey.ctlOverLay_S_AmountAdjustLR  '調整量　ＬＲ
					' The general stamp's horizontal amount: empty is kept, otherwise the CDbl
					' round trip removes formatting differences.
					If (oSetting.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Horizontal.Value.Equals("")) Then
						sDef = ""
					Else
						sDef = CDbl(oSetting.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Horizontal.Value).ToString
					End If

				Case CConst.TypeProgramKey.ctlOverLay_S_SetAdjustTB  '調整　選択ＴＢ
					' Yields the vertical direction for the general stamp, falling back to
					' "False".
					If oSetting.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Vertical.IsEnable AndAlso oSetting.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Vertical.Direction <> "" Then
						sDef = oSetting.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Vertical.Direction
					Else
						sDef = False
					End If
				Case CConst.TypeProgramKey.ctlOverLay_S_AmountAdjustTB       '調整量　ＴＢ
					' The general stamp's vertical amount uses the same empty-or-normalised
					' handling.
					If (oSetting.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Vertical.Value.Equals("")) Then
						sDef = ""
					Else
						sDef = CDbl(oSetting.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Vertical.Value).ToString
					End If

				Case CConst.TypeProgramKey.ctlHeaderFooter          'ヘッダー、フッター
					' Header and footer combine the enable flag with the selected header/footer
					' identifier.
					sDef = ctlHeaderFooter.CreateValueList(oSetting.PrintConfiguration.TextPrintInfo.HeaderFooterStamp.IsEnable _
															, oSetting.PrintConfiguration.TextPrintInfo.HeaderFooterStamp.HeaderFooterID)

				Case CConst.TypeProgramKey.ctlSharpNess             'シャープネス
					sDef = oSetting.JobCommonConfiguration.ImageAdjust.Sharpness
			End Select

			' The string is compared or shown by the caller. Keys whose cases set nothing return
			' "".
			Return sDef
		End Function
		''' --------------------------------------------------------
		''' <summary>
		'''     選択した機能の表示データ（項目名と設定値）を取得します。 </summary>
		''' <param name="enmType">機能種別</param>
		''' <returns>表示データ</returns>
		''' <remarks></remarks>
		''' --------------------------------------------------------
		Public Function GetDisplayValue(ByVal enmType As CConst.TypeProgramKey) As String
			' Any key not handled below returns an empty display string.
			Dim sValue As String = ""

			' Each case asks the function's control for its text. The arguments supply the words
			' the control substitutes for special states: an ON/OFF pair for toggles, AUTO for
			' auto-capable settings, and the no-setting message for disabled features. Calls with
			' no arguments build their text entirely inside the control.
			Select Case enmType
				Case CConst.TypeProgramKey.ctlResolution           '解像度
					sValue = ctlResolution.GetText
				Case CConst.TypeProgramKey.ctlFileFormat            'ファイルフォーマット
					sValue = ctlFileFormat.GetText
				Case CConst.TypeProgramKey.ctlSearchablepdf         '検索可能 PDF
					sValue = ctlSearchablepdf.GetText
				Case CConst.TypeProgramKey.ctlDuplexMode          '両面
					sValue = ctlDuplexMode.GetText
				Case CConst.TypeProgramKey.ctlOriginalImage       '原稿画像の種類
					sValue = ctlOriginalImage.GetText
				Case CConst.TypeProgramKey.ctlAutoColor           '自動カラー
					' The AUTO message is passed so the control can show it instead of a colour
					' mode when auto colour is on.
					sValue = ctlAutoColor.GetText(myParameterInfo.MsgFuncAUTO)
				Case CConst.TypeProgramKey.ctlDensity             '濃度
					sValue = ctlDensity.GetText()
				Case CConst.TypeProgramKey.ctlBackDensity         '地肌濃度
					' Besides the AUTO wording, two resource strings looked up by key through
					' CResource name the ground adjustment modes. The control needs them to label
					' each mode.
					sValue = ctlBackDensity.GetText(myParameterInfo.MsgFuncAUTO, CResource.GetResource("GroundAdjustmentMode_BackgroundRemoval", "", ""), CResource.GetResource("GroundAdjustmentMode_ColorGroundRemoval", "", ""))
				Case CConst.TypeProgramKey.ctlBrightness          '明るさ
					sValue = ctlBrightness.GetText()
				Case CConst.TypeProgramKey.ctlSize                '等倍、サイズ
					sValue = ctlSize.GetText
				Case CConst.TypeProgramKey.ctlOrientation         '原稿の向き
					sValue = ctlOrientation.GetText()
				Case CConst.TypeProgramKey.ctlFillImage           '原稿サイズのすきまを塗りつぶす
					' Fill image is shown through its control even though GetDefaultData gives
					' this key no default value.
					sValue = ctlFillImage.GetText(myParameterInfo.MsgFuncON, myParameterInfo.MsgFuncOFF)
				Case CConst.TypeProgramKey.ctlBindDirection       '製本モード
					sValue = ctlBindDirection.GetText(myParameterInfo.MsgFuncAUTO)
				Case CConst.TypeProgramKey.ctlSpecial             '特殊原稿
					sValue = ctlSpecial.GetText
				Case CConst.TypeProgramKey.ctlThick               '厚い原稿
					sValue = ctlThick.GetText(myParameterInfo.MsgFuncON, myParameterInfo.MsgFuncOFF)
				Case CConst.TypeProgramKey.ctlBookCopy            'ブックコピー
					' The no-setting message fills both text parameters, so either unset state
					' reads the same.
					sValue = ctlBookCopy.GetText(myParameterInfo.MsgFuncNoSetting, myParameterInfo.MsgFuncNoSetting)
				Case CConst.TypeProgramKey.ctlPageCopy            'ページコピー
					' Page copy takes one text argument, the no-setting message, against book
					' copy's two.
					sValue = ctlPageCopy.GetText(myParameterInfo.MsgFuncNoSetting)
				Case CConst.TypeProgramKey.ctlZoom                '倍率
					' The AUTO message replaces the X/Y ratios when zoom is automatic.
					sValue = ctlZoom.GetText(myParameterInfo.MsgFuncAUTO)
				Case CConst.TypeProgramKey.ctlDividedReading      '分離して読む
					sValue = ctlDividedReading.GetText(myParameterInfo.MsgFuncON, myParameterInfo.MsgFuncOFF)
				Case CConst.TypeProgramKey.ctlNegPosReverse       'ネガポジ反転
					sValue = ctlNegPosReverse.GetText(myParameterInfo.MsgFuncON, myParameterInfo.MsgFuncOFF)
				Case CConst.TypeProgramKey.ctlNoImageAreaErase    '画像無し部分消去
					sValue = ctlNoImageAreaErase.GetText(myParameterInfo.MsgFuncON, myParameterInfo.MsgFuncOFF)
				Case CConst.TypeProgramKey.ctlErase               '消去幅
					' Erase width also passes the no-setting message for both of its text
					' parameters.
					sValue = ctlErase.GetText(myParameterInfo.MsgFuncNoSetting, myParameterInfo.MsgFuncNoSetting)
				Case CConst.TypeProgramKey.ctlStamp               '削除予定
					sValue = ctlStamp.GetText(myParameterInfo.MsgFuncON, myParameterInfo.MsgFuncOFF)
				Case CConst.TypeProgramKey.ctlStampComposit       'スタンプ合成
					sValue = ctlStampComposit.GetText()

				Case CConst.TypeProgramKey.ctlOverLay_D           '日付印字
					' Only the three enable switches for the date, page and general stamps take
					' the ON/OFF wording. Their detail controls below are called without
					' arguments.
					sValue = ctlOverLay_D.GetText(myParameterInfo.MsgFuncON, myParameterInfo.MsgFuncOFF)

				Case CConst.TypeProgramKey.ctlOverLay_D_DateFormat  '日付形式
					sValue = ctlOverLay_D_DateFormat.GetText()

				Case CConst.TypeProgramKey.ctlOverLay_D_TimeFormat   '時刻形式
					sValue = ctlOverLay_D_TimeFormat.GetText()

				Case CConst.TypeProgramKey.ctlOverLay_D_PrintPage    'スタンプを印字するページ
					sValue = ctlOverLay_D_PrintPage.GetText()

				Case CConst.TypeProgramKey.ctlOverLay_D_Color        '印字色
					sValue = ctlOverLay_D_Color.GetText()

				Case CConst.TypeProgramKey.ctlOverLay_D_FontSize     'フォントサイズ
					sValue = ctlOverLay_D_FontSize.GetText()

				Case CConst.TypeProgramKey.ctlOverLay_D_FontType     '日付形式
					sValue = ctlOverLay_D_FontType.GetText()

				Case CConst.TypeProgramKey.ctlOverLay_D_PrintPos     '印字位置
					sValue = ctlOverLay_D_PrintPos.GetText()

				Case CConst.TypeProgramKey.ctlOverLay_D_SetAdjustLR  '調整　選択ＬＲ
					' The adjustment selection and amount controls format their text themselves.
					' Their defaults in GetDefaultData are a direction or "False", and an amount
					' or "".
					sValue = ctlOverLay_D_SetAdjustLR.GetText()
				Case CConst.TypeProgramKey.ctlOverLay_D_AmountAdjustLR      '調整量　ＬＲ
					sValue = ctlOverLay_D_AmountAdjustLR.GetText()
				Case CConst.TypeProgramKey.ctlOverLay_D_SetAdjustTB   '調整　選択ＴＢ
					sValue = ctlOverLay_D_SetAdjustTB.GetText()
				Case CConst.TypeProgramKey.ctlOverLay_D_AmountAdjustTB      '調整量　上下
					sValue = ctlOverLay_D_AmountAdjustTB.GetText()

				Case CConst.TypeProgramKey.ctlOverLay_P             'ページ印字
					sValue = ctlOverLay_P.GetText(myParameterInfo.MsgFuncON, myParameterInfo.MsgFuncOFF)

				Case CConst.TypeProgramKey.ctlOverLay_P_StartPage       '開始ページ
					sValue = ctlOverLay_P_StartPage.GetText()

				Case CConst.TypeProgramKey.ctlOverLay_P_StartChapter    '開始章
					sValue = ctlOverLay_P_StartChapter.GetText()

				Case CConst.TypeProgramKey.ctlOverLay_P_PageKind    'ページスタンプ種類
					sValue = ctlOverLay_P_PageKind.GetText()

				Case CConst.TypeProgramKey.ctlOverLay_P_Color       'ページスタンプ色
					sValue = ctlOverLay_P_Color.GetText()

				Case CConst.TypeProgramKey.ctlOverLay_P_FontSize     'フォントサイズ
					sValue = ctlOverLay_P_FontSize.GetText()

				Case CConst.TypeProgramKey.ctlOverLay_P_FontType     '書式
					sValue = ctlOverLay_P_FontType.GetText()

				Case CConst.TypeProgramKey.ctlOverLay_P_PrintPos     '印字位置
					sValue = ctlOverLay_P_PrintPos.GetText()

				Case CConst.TypeProgramKey.ctlOverLay_P_SetAdjustLR  '調整　選択ＬＲ
					sValue = ctlOverLay_P_SetAdjustLR.GetText()
				Case CConst.TypeProgramKey.ctlOverLay_P_AmountAdjustLR  '調整量　ＬＲ
					sValue = ctlOverLay_P_AmountAdjustLR.GetText()
				Case CConst.TypeProgramKey.ctlOverLay_P_SetAdjustTB  '調整　選択ＴＢ
					sValue = ctlOverLay_P_SetAdjustTB.GetText()
				Case CConst.TypeProgramKey.ctlOverLay_P_AmountAdjustTB       '調整量　ＴＢ
					sValue = ctlOverLay_P_AmountAdjustTB.GetText()
				Case CConst.TypeProgramKey.ctlOverLay_S         'スタンプ印字
					' The general stamp's enable switch uses the ON/OFF pair like the date and
					' page stamp switches.
					sValue = ctlOverLay_S.GetText(myParameterInfo.MsgFuncON, myParameterInfo.MsgFuncOFF)
				Case CConst.TypeProgramKey.ctlOverLay_S_TypeSelect    'スタンプ種類選択
					sValue = ctlOverLay_S_TypeSelect.GetText()
				Case CConst.TypeProgramKey.ctlOverLay_S_StampTypeUser     'ダウンロードスタンプ
					sValue = ctlOverLay_S_StampTypeUser.GetText()
				Case CConst.TypeProgramKey.ctlOverLay_S_StampType   'スタンプの種類
					sValue = ctlOverLay_S_StampType.GetText()

				Case CConst.TypeProgramKey.ctlOverLay_S_Color   '印字色
					sValue = ctlOverLay_S_Color.GetText()
				Case CConst.TypeProgramKey.ctlOverLay_S_PrintPage       'スタンプを印字するページ
					sValue = ctlOverLay_S_PrintPage.GetText()

				Case CConst.TypeProgramKey.ctlOverLay_S_FontSize     'フォントサイズ
					sValue = ctlOverLay_S_FontSize.GetText()

				Case CConst.TypeProgramKey.ctlOverLay_S_PrintPos    '印字位置
					sValue = ctlOverLay_S_PrintPos.GetText()

				Case CConst.TypeProgramKey.ctlOverLay_S_SetAdjustLR  '調整　選択ＬＲ
					sValue = ctlOverLay_S_SetAdjustLR.GetText()
				Case CConst.TypeProgramKey.ctlOverLay_S_AmountAdjustLR  '調整量　ＬＲ
					sValue = ctlOverLay_S_AmountAdjustLR.GetText()
				Case CConst.TypeProgramKey.ctlOverLay_S_SetAdjustTB  '調整　選択ＴＢ
					sValue = ctlOverLay_S_SetAdjustTB.GetText()
				Case CConst.TypeProgramKey.ctlOverLay_S_AmountAdjustTB       '調整量　ＴＢ
					sValue = ctlOverLay_S_AmountAdjustTB.GetText()
				Case CConst.TypeProgramKey.ctlHeaderFooter          'ヘッダー、フッター
					' Header/footer passes only the OFF wording, used when the feature is
					' disabled. Otherwise the control shows its own text for the selected entry.
					sValue = ctlHeaderFooter.GetText(myParameterInfo.MsgFuncOFF)

				Case CConst.TypeProgramKey.ctlSharpNess             'シャープネス
					' Sharpness, like density and brightness, needs no substituted wording.
					sValue = ctlSharpNess.GetText()
			End Select

			'戻り値を返す
			Return sValue
		End Function
#End Region

	End Class
End Namespace
