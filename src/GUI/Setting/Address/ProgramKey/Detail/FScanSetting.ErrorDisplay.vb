' Turns the validator's error list into per-control error marks on this settings form, and lets
' the user jump to a flagged row of lstSetting. SetErrorMessageControl walks Validater.ErrorLists
' and sends each error, with the Tag string of the control that owns that program key, to
' SetErrorMessage. SelectListRow selects and scrolls to one lstSetting row by its index string.
' SetFocusErrorControl picks the first row whose result column has text, so it finds a row only
' after something has filled that column. VisibleCombinationErrorList shows or hides the
' combination-error text box together with its splitter.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define

Namespace GUI.Setting.Address.ProgramKey.Detail
    Partial Public Class FScanSetting
        Inherits System.Windows.Forms.Form

#Region "Error関連"

        ''' <summary>
        ''' エラーがある場合、エラー表示する
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub SetErrorMessageControl()
            ' Counts run from 0 to Count - 1, so an empty error list skips the body and nothing is
            ' marked. Errors are handled in list order, so two errors for one control reach
            ' SetErrorMessage in that order.
            For intCtrlCount As Integer = 0 To Validater.ErrorLists.Count - 1
                ' ErrorLists is read by index and each item is cast to ErrorListItem. An item of
                ' another type makes the cast throw and stops the loop, so errors after it are not
                ' marked.
                Dim ocItem As ErrorListItem = CType(Validater.ErrorLists.Item(intCtrlCount), ErrorListItem)
                ' The item's program key picks the control. A key with no Case below falls through
                ' End Select and is skipped without any mark.
                Select Case ocItem.ErrorItem_PROGRAM_KEY
                    ' All three resolution keys (X, Y and Type) share one control. An error on any
                    ' of them is reported against ctlResolution's Tag.
                    Case Constant.Fixed.PROGRAM_KEY.ScanConfiguration_Resolution_Dpi_X, _
                        Constant.Fixed.PROGRAM_KEY.ScanConfiguration_Resolution_Dpi_Y, _
                        Constant.Fixed.PROGRAM_KEY.ScanConfiguration_Resolution_Type
                        '解像度(X)(Y)(Type)
                        SetErrorMessage(CType(ctlResolution.Tag, String), ocItem)
                    ' FileFormat, OutputPageMode and PageMode are three different keys, yet each
                    ' sends its error to ctlFileFormat's Tag. A change to that control's Tag
                    ' affects all three keys.
                    Case Constant.Fixed.PROGRAM_KEY.ScanConfiguration_FileFormat
                        'ファイル形式(FileFormat)
                        SetErrorMessage(CType(ctlFileFormat.Tag, String), ocItem)
                    Case Constant.Fixed.PROGRAM_KEY.ScanConfiguration_OutputPageMode
                        'ファイル形式(FileFormat)
                        SetErrorMessage(CType(ctlFileFormat.Tag, String), ocItem)
                    Case Constant.Fixed.PROGRAM_KEY.ScanConfiguration_Searchablepdf
                        '全文検索可能なPDFを作成する
                        SetErrorMessage(CType(ctlSearchablepdf.Tag, String), ocItem)
                    ' Duplex mode and cover-and-duplex are handled as one setting here. Either key
                    ' is reported on ctlDuplexMode.
                    Case Constant.Fixed.PROGRAM_KEY.ScanConfiguration_DuplexMode, _
                        Constant.Fixed.PROGRAM_KEY.ScanConfiguration_CoverAndDuplex
                        '原稿面指定(DuplexMode)(CoverAndDuplex)
                        SetErrorMessage(CType(ctlDuplexMode.Tag, String), ocItem)
                    Case Constant.Fixed.PROGRAM_KEY.ScanConfiguration_OriginalImage_Type
                        '原稿画質(Type)
                        SetErrorMessage(CType(ctlOriginalImage.Tag, String), ocItem)
                    ' All five original-size keys, including the free X/Y dimensions and the feed
                    ' direction, collapse onto the single ctlSize control.
                    Case Constant.Fixed.PROGRAM_KEY.ScanConfiguration_OriginalSize_AutoInfo, _
                        Constant.Fixed.PROGRAM_KEY.ScanConfiguration_OriginalSize_SizeCode, _
                        Constant.Fixed.PROGRAM_KEY.ScanConfiguration_OriginalSize_Dimension_X, _
                        Constant.Fixed.PROGRAM_KEY.ScanConfiguration_OriginalSize_Dimension_Y, _
                        Constant.Fixed.PROGRAM_KEY.ScanConfiguration_OriginalSize_FeedDirection
                        '原稿サイズ(AutoInfo)(SizeCode)(Dimension_X)(Dimension_Y)(FeedDirection)
                        SetErrorMessage(CType(ctlSize.Tag, String), ocItem)
                    ' The color AutoInfo key and the color Mode key are separate cases, but both
                    ' report to ctlAutoColor. A second error for the same color setting reaches
                    ' that control twice.
                    Case Constant.Fixed.PROGRAM_KEY.JobCommonConfiguration_ColorInfo_AutoInfo
                        '原稿色(Type)
                        SetErrorMessage(CType(ctlAutoColor.Tag, String), ocItem)
                    Case Constant.Fixed.PROGRAM_KEY.JobCommonConfiguration_ColorInfo_Mode
                        '原稿色(Type)
                        SetErrorMessage(CType(ctlAutoColor.Tag, String), ocItem)
                    ' AutoExpo and Density share ctlDensity, so an auto-exposure error shows on
                    ' the density control.
                    Case Constant.Fixed.PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_AutoExpo, _
                        Constant.Fixed.PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_Density
                        '濃度(Density)
                        SetErrorMessage(CType(ctlDensity.Tag, String), ocItem)
                    ' Background density has its own control, ctlBackDensity, distinct from the
                    ' ctlDensity used for AutoExpo and Density above.
                    Case Constant.Fixed.PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_BackGroundDensity
                        '濃度(Density)
                        SetErrorMessage(CType(ctlBackDensity.Tag, String), ocItem)
                    Case Constant.Fixed.PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_Brightness
                        '輝度(Brightness)
                        SetErrorMessage(CType(ctlBrightness.Tag, String), ocItem)
                    ' The zoom AutoInfo, X ratio and Y ratio keys are three separate cases, all
                    ' routed to ctlZoom. Each error on them becomes its own SetErrorMessage call
                    ' on that one control.
                    Case Constant.Fixed.PROGRAM_KEY.ScanConfiguration_Zoom_AutoInfo
                        '変倍(AutoInfo)
                        SetErrorMessage(CType(ctlZoom.Tag, String), ocItem)
                    Case Constant.Fixed.PROGRAM_KEY.ScanConfiguration_Zoom_XYZoom_X
                        '拡大率(X)
                        SetErrorMessage(CType(ctlZoom.Tag, String), ocItem)
                    Case Constant.Fixed.PROGRAM_KEY.ScanConfiguration_Zoom_XYZoom_Y
                        '拡大率(Y)
                        SetErrorMessage(CType(ctlZoom.Tag, String), ocItem)
                    Case Constant.Fixed.PROGRAM_KEY.ScanConfiguration_OriginalOrientation_Direction
                        '原稿天地(Direction)
                        SetErrorMessage(CType(ctlOrientation.Tag, String), ocItem)
                    Case Constant.Fixed.PROGRAM_KEY.ScanConfiguration_FullRangeImage
                        '全域スキャン(FullRangeImage)
                        SetErrorMessage(CType(ctlFillImage.Tag, String), ocItem)
                    ' The bind AutoInfo, Direction and Value keys all land on ctlBindDirection.
                    Case Constant.Fixed.PROGRAM_KEY.ScanConfiguration_Bind_AutoInfo, _
                        Constant.Fixed.PROGRAM_KEY.ScanConfiguration_Bind_Direction, _
                        Constant.Fixed.PROGRAM_KEY.ScanConfiguration_Bind_Value
                        '製本指定(AutoInfo)(Direction)(Value)
                        SetErrorMessage(CType(ctlBindDirection.Tag, String), ocItem)
                    Case Constant.Fixed.PROGRAM_KEY.ScanConfiguration_SpecialOriginModeType
                        '特殊原稿(Type)
                        SetErrorMessage(CType(ctlSpecial.Tag, String), ocItem)
                    Case Constant.Fixed.PROGRAM_KEY.ScanConfiguration_Thick
                        '濃さ(Thick)
                        SetErrorMessage(CType(ctlThick.Tag, String), ocItem)
                    ' BookCopy Enable, BookCopyType and Bind report to ctlBookCopy. The
                    ' OriginalErase_Center key further down also reports there.
                    Case Constant.Fixed.PROGRAM_KEY.ScanConfiguration_BookCopy_Enable
                        '中綴じ(Page)
                        SetErrorMessage(CType(ctlBookCopy.Tag, String), ocItem)
                    Case Constant.Fixed.PROGRAM_KEY.ScanConfiguration_BookCopy_BookCopyType
                        '中綴じ(Type)
                        SetErrorMessage(CType(ctlBookCopy.Tag, String), ocItem)
                    Case Constant.Fixed.PROGRAM_KEY.ScanConfiguration_BookCopy_Bind
                        '中綴じ(BindType)
                        SetErrorMessage(CType(ctlBookCopy.Tag, String), ocItem)
                    Case Constant.Fixed.PROGRAM_KEY.ScanConfiguration_DividedReading
                        '見開き(Page)
                        SetErrorMessage(CType(ctlDividedReading.Tag, String), ocItem)
                    Case Constant.Fixed.PROGRAM_KEY.ScanConfiguration_NegPosReverse
                        'ネガポジ反転(NegPos)
                        SetErrorMessage(CType(ctlNegPosReverse.Tag, String), ocItem)
                    Case Constant.Fixed.PROGRAM_KEY.ScanConfiguration_NoImageAreaErase
                        '余白消し(Page)
                        SetErrorMessage(CType(ctlNoImageAreaErase.Tag, String), ocItem)
                    Case Constant.Fixed.PROGRAM_KEY.ScanConfiguration_DoneStamp
                        '済印(Page)
                        SetErrorMessage(CType(ctlStamp.Tag, String), ocItem)
                    Case Constant.Fixed.PROGRAM_KEY.ScanConfiguration_PdfMergeType
                        '合成(Page)
                        SetErrorMessage(CType(ctlStampComposit.Tag, String), ocItem)
                    ' The date stamp on/off key goes to the parent overlay control ctlOverLay_D.
                    ' Each date-stamp detail key below goes to its own ctlOverLay_D_* child
                    ' control.
                    Case Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_DateStamp_Enable
                        '(Page)
                        SetErrorMessage(CType(ctlOverLay_D.Tag, String), ocItem)
                    Case Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_DateStamp_Only1stPage
                        '印字対象ページ(IsText)
                        SetErrorMessage(CType(ctlOverLay_D_PrintPage.Tag, String), ocItem)
                    Case Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_DateStamp_DateType
                        '日付書式(DateType)
                        SetErrorMessage(CType(ctlOverLay_D_DateFormat.Tag, String), ocItem)
                    Case Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_DateStamp_TimeType
                        '時刻指定書式(TimeType)
                        SetErrorMessage(CType(ctlOverLay_D_TimeFormat.Tag, String), ocItem)
                    Case Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_DateStamp_CharacterPoint
                        '文字の大きさ(CharacterPoint)
                        SetErrorMessage(CType(ctlOverLay_D_FontSize.Tag, String), ocItem)
                    Case Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_DateStamp_CharacterType
                        '文字の種類(CharacterType)
                        SetErrorMessage(CType(ctlOverLay_D_FontType.Tag, String), ocItem)
                    Case Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_DateStamp_Position
                        '印字位置(Position)
                        SetErrorMessage(CType(ctlOverLay_D_PrintPos.Tag, String), ocItem)
                    ' For date-stamp position adjustment, Enable and Direction of one axis share a
                    ' SetAdjust control, while the adjustment Value has a separate AmountAdjust
                    ' control. Horizontal keys use the LR controls and vertical keys the TB
                    ' controls.
                    Case Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_DateStamp_PositionAdjust_Horizontal_Enable, _
                        Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_DateStamp_PositionAdjust_Horizontal_Direction
                        '印字位置調整(SetAdjust)
                        SetErrorMessage(CType(ctlOverLay_D_SetAdjustLR.Tag, String), ocItem)
                    Case Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_DateStamp_PositionAdjust_Horizontal_Value
                        '印字位置調整量(AmountAdjust)
                        SetErrorMessage(CType(ctlOverLay_D_AmountAdjustLR.Tag, String), ocItem)
                    Case Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_DateStamp_PositionAdjust_Vertical_Enable, _
                        Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_DateStamp_PositionAdjust_Vertical_Direction
                        '印字位置調整(SetAdjust)
                        SetErrorMessage(CType(ctlOverLay_D_SetAdjustTB.Tag, String), ocItem)
                    Case Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_DateStamp_PositionAdjust_Vertical_Value
                        '印字位置調整量(AmountAdjust)
                        SetErrorMessage(CType(ctlOverLay_D_AmountAdjustTB.Tag, String), ocItem)
                    Case Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_DateStamp_Color
                        '色(Color)
                        SetErrorMessage(CType(ctlOverLay_D_Color.Tag, String), ocItem)
                    ' Page-stamp keys follow the same layout as the date stamp. The Enable key
                    ' goes to ctlOverLay_P, details go to ctlOverLay_P_* controls, and the LR/TB
                    ' split is kept for position adjustment.
                    Case Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_Enable
                        '(Page)
                        SetErrorMessage(CType(ctlOverLay_P.Tag, String), ocItem)
                    Case Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_Type
                        'ページ種類(Type)
                        SetErrorMessage(CType(ctlOverLay_P_PageKind.Tag, String), ocItem)
                    Case Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_StartPage
                        '開始ページ(StartPage)
                        SetErrorMessage(CType(ctlOverLay_P_StartPage.Tag, String), ocItem)
                    Case Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_StartChapter
                        '開始ページ(StartChapter)
                        SetErrorMessage(CType(ctlOverLay_P_StartChapter.Tag, String), ocItem)
                    Case Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_Position
                        '印字位置(Position)
                        SetErrorMessage(CType(ctlOverLay_P_PrintPos.Tag, String), ocItem)
                    Case Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_PositionAdjust_Horizontal_Enable, _
                        Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_PositionAdjust_Horizontal_Direction
                        '印字位置調整(Horizontal)
                        SetErrorMessage(CType(ctlOverLay_P_SetAdjustLR.Tag, String), ocItem)
                    Case Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_PositionAdjust_Horizontal_Value
                        '印字位置調整量(Horizontal)
                        SetErrorMessage(CType(ctlOverLay_P_AmountAdjustLR.Tag, String), ocItem)
                    Case Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_PositionAdjust_Vertical_Enable, _
                        Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_PositionAdjust_Vertical_Direction
                        '印字位置調整(Vertical)
                        SetErrorMessage(CType(ctlOverLay_P_SetAdjustTB.Tag, String), ocItem)
                    Case Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_PositionAdjust_Vertical_Value
                        '印字位置調整量(Vertical)
                        SetErrorMessage(CType(ctlOverLay_P_AmountAdjustTB.Tag, String), ocItem)
                    Case Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_Color
                        '色(Color)
                        SetErrorMessage(CType(ctlOverLay_P_Color.Tag, String), ocItem)
                    Case Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_CharacterPoint
                        '文字の大きさ(CharacterPoint)
                        SetErrorMessage(CType(ctlOverLay_P_FontSize.Tag, String), ocItem)
                    Case Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_CharacterType
                        '文字の種類(CharacterType)
                        SetErrorMessage(CType(ctlOverLay_P_FontType.Tag, String), ocItem)
                    ' Stamp keys follow the same parent-and-child layout with the ctlOverLay_S
                    ' prefix. The stamp group has CharacterSize and Color keys, but no
                    ' CharacterType case, so such a key would be skipped here.
                    Case Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Stamp_Enable
                        '(Page)
                        SetErrorMessage(CType(ctlOverLay_S.Tag, String), ocItem)
                    Case Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Stamp_Only1stPage
                        '印字対象ページ(Only1stPage)
                        SetErrorMessage(CType(ctlOverLay_S_PrintPage.Tag, String), ocItem)
                    Case Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Stamp_TypeSelect
                        'ページ毎の選択(TypeSelect)
                        SetErrorMessage(CType(ctlOverLay_S_TypeSelect.Tag, String), ocItem)
                    ' The download file ID key is not sent to ctlOverLay_S_TypeSelect. It goes to
                    ' ctlOverLay_S_StampTypeUser.
                    Case Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Stamp_DownloadFileID
                        'ページ毎の選択(TypeSelect)
                        SetErrorMessage(CType(ctlOverLay_S_StampTypeUser.Tag, String), ocItem)
                    Case Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Stamp_Type
                        'スタンプ使用(Type)
                        SetErrorMessage(CType(ctlOverLay_S_StampType.Tag, String), ocItem)
                    Case Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Stamp_Position
                        '(Position)
                        SetErrorMessage(CType(ctlOverLay_S_PrintPos.Tag, String), ocItem)
                    Case Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Stamp_PositionAdjust_Horizontal_Enable, _
                        Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Stamp_PositionAdjust_Horizontal_Direction
                        '印字位置調整(Horizontal)
                        SetErrorMessage(CType(ctlOverLay_S_SetAdjustLR.Tag, String), ocItem)
                    Case Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Stamp_PositionAdjust_Horizontal_Value
                        '印字位置調整量(Horizontal_Value)
                        SetErrorMessage(CType(ctlOverLay_S_AmountAdjustLR.Tag, String), ocItem)
                    Case Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Stamp_PositionAdjust_Vertical_Enable, _
                        Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Stamp_PositionAdjust_Vertical_Direction
                        '印字位置調整(Vertical)
                        SetErrorMessage(CType(ctlOverLay_S_SetAdjustTB.Tag, String), ocItem)
                    Case Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Stamp_PositionAdjust_Vertical_Value
                        '印字位置調整量(Vertical_Value)
                        SetErrorMessage(CType(ctlOverLay_S_AmountAdjustTB.Tag, String), ocItem)
                    Case Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Stamp_CharacterSize
                        '文字の大きさ(CharacterSize)
                        SetErrorMessage(CType(ctlOverLay_S_FontSize.Tag, String), ocItem)
                    Case Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Stamp_Color
                        '色(Color)
                        SetErrorMessage(CType(ctlOverLay_S_Color.Tag, String), ocItem)
                    ' The frame-erase switch and the top, bottom, left and right widths all share
                    ' ctlErase.
                    Case Constant.Fixed.PROGRAM_KEY.ScanConfiguration_OriginalErase_FrameErase, _
                        Constant.Fixed.PROGRAM_KEY.ScanConfiguration_OriginalErase_Top, _
                        Constant.Fixed.PROGRAM_KEY.ScanConfiguration_OriginalErase_Bottom, _
                        Constant.Fixed.PROGRAM_KEY.ScanConfiguration_OriginalErase_Left, _
                        Constant.Fixed.PROGRAM_KEY.ScanConfiguration_OriginalErase_Right
                        '原稿消し幅
                        SetErrorMessage(CType(ctlErase.Tag, String), ocItem)
                    ' The center erase width is reported on ctlBookCopy rather than ctlErase. A
                    ' center-erase error therefore appears alongside the book-copy errors.
                    Case Constant.Fixed.PROGRAM_KEY.ScanConfiguration_OriginalErase_Center
                        '中消し幅
                        SetErrorMessage(CType(ctlBookCopy.Tag, String), ocItem)
                    ' The header/footer stamp ID is the only header/footer key handled, and it
                    ' maps to ctlHeaderFooter.
                    Case Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_HeaderFooterStamp_HeaderFooterID
                        SetErrorMessage(CType(ctlHeaderFooter.Tag, String), ocItem)
                    ' This is the third key that reports on ctlFileFormat, after FileFormat and
                    ' OutputPageMode.
                    Case Constant.Fixed.PROGRAM_KEY.ScanConfiguration_PageMode
                        'ファイル作成単位(PageMode)
                        SetErrorMessage(CType(ctlFileFormat.Tag, String), ocItem)
                    ' Sharpness is listed under JobCommonConfiguration like the color and density
                    ' keys, but it has its own control, ctlSharpNess.
                    Case Constant.Fixed.PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_Sharpness
                        'ギラつき低減(IsSharpness)
                        SetErrorMessage(CType(ctlSharpNess.Tag, String), ocItem)
                End Select
            Next
        End Sub

#End Region


        ''' <summary>
        ''' エラーリストより、該当行を選択する
        ''' </summary>
        ''' <param name="strListIndex">インデックス番号(実データ)</param>
        ''' <remarks></remarks>
        Private Sub SelectListRow(ByVal strListIndex As String)
            ' The index arrives as a string, and CInt converts it twice below. A non-numeric
            ' string throws before any row is selected, but only after the selection has been
            ' cleared.
            With lstSetting
                ' Clearing first means that, when the list allows several selections, only the
                ' requested row stays selected and rows chosen earlier are dropped.
                .SelectedItems.Clear()
                ' The row is looked up in Items by position. An index outside 0 to Count - 1
                ' throws, and at that point the list is left with no selection.
                .Items(CInt(strListIndex)).Selected = True
                ' Selecting a row does not scroll the list, so EnsureVisible scrolls until the
                ' chosen row is on screen. For example, the string "12" selects and shows the
                ' thirteenth row.
                .EnsureVisible(CInt(strListIndex))
            End With
        End Sub

        ''' <summary>
        ''' 結合エラー一覧の表示・非表示
        ''' </summary>
        ''' <param name="blnVisible">True で組合せエラーの一覧を表示する</param>
        Private Sub VisibleCombinationErrorList(ByVal blnVisible As Boolean)
            ' The text box and Splitter2 are switched by the same flag. Changing one without the
            ' other would leave a splitter with no pane next to it, or a pane that cannot be
            ' resized.
            txtCombiErrorList.Visible = blnVisible
            Splitter2.Visible = blnVisible
        End Sub

        ''' <summary>
        ''' Selects the first row that SetErrorMessageControl marked with an error and moves the
        ''' focus to the list, so its setting panel is shown.
        ''' </summary>
        Private Sub SetFocusErrorControl()
            ' Rows are scanned in list order, so the row nearest the top with a result wins, not
            ' the first error in the validator's list.
            For Each objItem As ListViewItem In lstSetting.Items
                ' Any non-empty text in the COLUMN_RESULT sub-item counts as a flagged row. If no
                ' row has such text, the loop ends without selecting anything or moving the focus.
                If objItem.SubItems(COLUMN_RESULT).Text <> "" Then
                    ' SelectListRow expects a string, so the row's own Index is passed through
                    ' ToString and converted back by CInt.
                    SelectListRow(objItem.Index.ToString)
                    ' The focus moves only after the row is selected, so the list receives focus
                    ' with that row already selected.
                    lstSetting.Focus()
                    ' Exit For stops at the first match. Without it, later flagged rows would
                    ' replace the selection and the last one would win.
                    Exit For
                End If
            Next
        End Sub
    End Class
End Namespace
