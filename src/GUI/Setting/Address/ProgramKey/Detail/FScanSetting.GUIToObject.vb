Imports CConst = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter

Namespace GUI.Setting.Address.ProgramKey.Detail
Partial Public Class FScanSetting
    Inherits System.Windows.Forms.Form


#Region "Private Method"

    ''' <summary>
    ''' Resets only the fields assigned here to the values of myOriginalProgramKey. Output page
    ''' mode, page unit, duplex, sharpness, orientation, bind, special original mode, thick paper
    ''' and divided reading keep whatever the edited key already held.
    ''' </summary>
    Private Sub InitObject(ByVal objEditProgramKey As DataObjectV511s.Device.Address.CProgramKey)
        ' InitObject works on the object it is given and changes only the fields named below. Each
        ' value is read through myOriginalProgramKey, so that field must hold a key before this
        ' runs.
        With objEditProgramKey
            With .JobCommonConfiguration
                With .ColorInfo
                    ' The auto flag and the mode are restored as a pair, the same pair that
                    ' ctlAutoColor writes in GUIToObject, so the colour setting goes back as a
                    ' whole.
                    .IsAutoInfo = myOriginalProgramKey.JobCommonConfiguration.ColorInfo.IsAutoInfo
                    .Mode = myOriginalProgramKey.JobCommonConfiguration.ColorInfo.Mode
                End With
                With .ImageAdjust
                    ' GUIToObject writes GroundAdjustmentMode through the same control as these
                    ' two fields, but it is not restored here, so it keeps the edited value.
                    .Density = myOriginalProgramKey.JobCommonConfiguration.ImageAdjust.Density
                    .IsAutoExpo = myOriginalProgramKey.JobCommonConfiguration.ImageAdjust.IsAutoExpo
                    .BackGroundDensity = myOriginalProgramKey.JobCommonConfiguration.ImageAdjust.BackGroundDensity
                End With
            End With
        End With

        With objEditProgramKey
            ' FileFormat is assigned again further down from the same source, so the result is the
            ' original format either way.
            .ScanConfiguration.FileFormat = myOriginalProgramKey.ScanConfiguration.FileFormat

            ' Only the type of the original image is copied back from the original key.
            .ScanConfiguration.OriginalImage.Type = myOriginalProgramKey.ScanConfiguration.OriginalImage.Type
            ' Width and height are copied one by one, so the original size type and any other size
            ' fields stay as they are.
            .ScanConfiguration.OriginalSize.Dimension.X = myOriginalProgramKey.ScanConfiguration.OriginalSize.Dimension.X
            .ScanConfiguration.OriginalSize.Dimension.Y = myOriginalProgramKey.ScanConfiguration.OriginalSize.Dimension.Y
            ' The resolution goes back to the original type, which ctlResolution.GetData would
            ' otherwise have set.
            .ScanConfiguration.Resolution.Type = myOriginalProgramKey.ScanConfiguration.Resolution.Type
            .ScanConfiguration.FileFormat = myOriginalProgramKey.ScanConfiguration.FileFormat
            ' GUIToObject never writes FrameErase. Restoring it here still undoes any change made
            ' to it elsewhere on the edited key.
            .ScanConfiguration.OriginalErase.FrameErase = myOriginalProgramKey.ScanConfiguration.OriginalErase.FrameErase
        End With
    End Sub

    ''' <summary>
    ''' GUI To Object
    ''' </summary>
    ''' <param name="objEditProgramKey"></param>
    ''' <remarks></remarks>
    Private Sub GUIToObject(ByVal objEditProgramKey As DataObjectV511s.Device.Address.CProgramKey)

        ' When the entry is turned off, no control is read. The key is flagged as disabled and its
        ' fields go back to the original values, so edits left in the hidden controls are not
        ' saved.
        If rdoEntryFalse_Acs.Checked = True Then
            ' InitObject does not touch IsEnableScanSetting, so the False set here survives the
            ' reset that follows.
            objEditProgramKey.IsEnableScanSetting = False
            InitObject(objEditProgramKey)
            ' Leaving here skips every GetData call below, so the edited key holds only the
            ' original values and the disabled flag.
            Exit Sub
        End If

        ' This point is reached only when rdoEntryFalse_Acs is unchecked. If rdoEntryOn_Acs is
        ' also unchecked, the flag below becomes False, but all the controls are still read into
        ' the key.
        With objEditProgramKey
            '2011-08-18 14
            .IsEnableScanSetting = rdoEntryOn_Acs.Checked

            With .ScanConfiguration
                ' Each GetData call below writes the current state of its control into the field
                ' or fields passed to it. The key is filled in control order, not field order.
                ctlResolution.GetData(.Resolution.Type)

                ' One control fills three fields: the file format, the output page mode and the
                ' page unit.
                ctlFileFormat.GetData(.FileFormat, .OutputPageMode, .PageUnit)

                ' Duplex and cover-with-duplex are written together so they stay consistent.
                ctlDuplexMode.GetData(.IsDuplexMode, .IsCoverAndDuplex)

                ' Only the type of the original image is written. Its other members are left as
                ' they were.
                ctlOriginalImage.GetData(.OriginalImage.Type)

                ' The whole OriginalSize object is handed to ctlSize. InitObject restores only its
                ' X and Y.
                ctlSize.GetData(.OriginalSize)
            End With


            ' Colour and image adjustment live under JobCommonConfiguration, not
            ' ScanConfiguration, which is why the scan section is entered twice.
            With .JobCommonConfiguration
                With .ColorInfo
                    ' The auto flag and mode come from one control, so a maintainer adding a
                    ' colour field should extend this call, not add a second one.
                    ctlAutoColor.GetData(.IsAutoInfo, .Mode)
                End With

                With .ImageAdjust
                    ' Only the density value is taken here. The auto exposure flag in the same
                    ' group comes from the next call.
                    ctlDensity.GetData(.Density)
                    ' The auto exposure flag is taken from the background density control, not
                    ' from the density control above.
                    ctlBackDensity.GetData(.GroundAdjustmentMode, .IsAutoExpo, .BackGroundDensity)
                    ' InitObject does not restore Sharpness, so turning the entry off keeps the
                    ' last value written here.
                    ctlSharpNess.GetData(.Sharpness)
                End With
            End With

            With .ScanConfiguration
                ' Only the direction of the original orientation is written.
                ctlOrientation.GetData(.OriginalOrientation.Direction)

                '2011-12-19 #1504
                With .Bind
                    ' The auto flag, direction and enable flag of binding come from a single
                    ' control and are written as a set.
                    ctlBindDirection.GetData(.IsAutoInfo, .Direction, .IsEnable)
                End With

                '2011-08-05 42
                ctlSpecial.GetData(.SpecialOriginModeType)

                ' IsThick receives the thick paper setting as a single flag.
                ctlThick.GetData(.IsThick)

                ' The overlay, stamp, erase and zoom controls that GetDisplayData reads are not
                ' read here, so GUIToObject leaves those parts of the key unchanged.
                ctlDividedReading.GetData(.IsDividedReading)

            End With
        End With
    End Sub

    ''' <summary>
    ''' Styles the settings list to look active or greyed out, then sets the Enabled flags of the
    ''' title, list and panel to match.
    ''' </summary>
    Private Sub SetEnableSetting(ByVal blnEnabled As Boolean)
        ' Colours and grid lines are set by hand so the list looks enabled or disabled in a way
        ' the Enabled flag alone may not show.
        With lstSetting
            If blnEnabled = True Then
                .BackColor = System.Drawing.SystemColors.Window
                .ForeColor = System.Drawing.SystemColors.WindowText
                .GridLines = True

                ' Selection is only forced when the list has rows. On enable, the first row is
                ' selected if none is, so the panel shows a setting.
                If .Items.Count > 0 Then
                    ' Only the first row is selected, and only when nothing is selected already,
                    ' so an existing user selection is kept.
                    If .SelectedItems.Count = 0 Then .Items.Item(0).Selected = True

                End If
            Else
                ' The disabled look uses the system Control and ControlDark colours, so the list
                ' blends into the form background.
                .BackColor = System.Drawing.SystemColors.Control
                .ForeColor = System.Drawing.SystemColors.ControlDark
                .GridLines = False
                ' Only the first selected row is deselected; the list is treated as single
                ' selection.
                If .SelectedItems.Count > 0 Then
                    ' Clearing the selection means no row stays highlighted while the list is
                    ' inactive.
                    .SelectedItems(0).Selected = False
                End If
            End If
        End With

        ' Enabled flags are set after the colours, so both enabling and disabling end with the
        ' colours chosen above.
        lblTitle.Enabled = blnEnabled
        ' Setting Enabled on the list after changing its selection does not undo the selection
        ' change made above.
        lstSetting.Enabled = blnEnabled
        ' Disabling the panel also stops input to every control inside it.
        pnlSetting.Enabled = blnEnabled
    End Sub

    ''' <summary>
    ''' Returns the display text of one setting for the list. Any type not handled here gives "".
    ''' </summary>
    Public Function GetDisplayData(ByVal enmType As CConst.TypeProgramKey) As String
        ' The empty default is what callers get for any TypeProgramKey value that no Case below
        ' names.
        Dim result As String = ""
        ' Most cases return the GetValue text of the control with the same name as the enum value.
        ' The amount adjust cases and the user stamp type are the only ones with a fallback.
        Select Case enmType
            Case CConst.TypeProgramKey.ctlResolution
                result = ctlResolution.GetValue
            Case CConst.TypeProgramKey.ctlFileFormat
                result = ctlFileFormat.GetValue
            Case CConst.TypeProgramKey.ctlSearchablepdf
                result = ctlSearchablepdf.GetValue
            Case CConst.TypeProgramKey.ctlDuplexMode
                result = ctlDuplexMode.GetValue
            Case CConst.TypeProgramKey.ctlOriginalImage
                result = ctlOriginalImage.GetValue
            Case CConst.TypeProgramKey.ctlAutoColor
                result = ctlAutoColor.GetValue
            Case CConst.TypeProgramKey.ctlDensity
                result = ctlDensity.GetValue
            Case CConst.TypeProgramKey.ctlBackDensity
                result = ctlBackDensity.GetValue
            Case CConst.TypeProgramKey.ctlBrightness
                result = ctlBrightness.GetValue
            Case CConst.TypeProgramKey.ctlSize
                result = ctlSize.GetValue
            Case CConst.TypeProgramKey.ctlOrientation
                result = ctlOrientation.GetValue
            Case CConst.TypeProgramKey.ctlFillImage
                result = ctlFillImage.GetValue
            Case CConst.TypeProgramKey.ctlBindDirection
                result = ctlBindDirection.GetValue
            Case CConst.TypeProgramKey.ctlSpecial
                result = ctlSpecial.GetValue
            Case CConst.TypeProgramKey.ctlThick
                result = ctlThick.GetValue
            Case CConst.TypeProgramKey.ctlBookCopy
                result = ctlBookCopy.GetValue
            Case CConst.TypeProgramKey.ctlPageCopy
                result = ctlPageCopy.GetValue
            Case CConst.TypeProgramKey.ctlZoom
                result = ctlZoom.GetValue
            Case CConst.TypeProgramKey.ctlDividedReading
                result = ctlDividedReading.GetValue
            Case CConst.TypeProgramKey.ctlNegPosReverse
                result = ctlNegPosReverse.GetValue
            Case CConst.TypeProgramKey.ctlNoImageAreaErase
                result = ctlNoImageAreaErase.GetValue
            Case CConst.TypeProgramKey.ctlErase
                result = ctlErase.GetValue
            Case CConst.TypeProgramKey.ctlStamp
                result = ctlStamp.GetValue
            Case CConst.TypeProgramKey.ctlStampComposit
                result = ctlStampComposit.GetValue
            Case CConst.TypeProgramKey.ctlOverLay_D
                result = ctlOverLay_D.GetValue
            Case CConst.TypeProgramKey.ctlOverLay_D_DateFormat
                result = ctlOverLay_D_DateFormat.GetValue
            Case CConst.TypeProgramKey.ctlOverLay_D_TimeFormat
                result = ctlOverLay_D_TimeFormat.GetValue
            Case CConst.TypeProgramKey.ctlOverLay_D_PrintPage
                result = ctlOverLay_D_PrintPage.GetValue
            Case CConst.TypeProgramKey.ctlOverLay_D_Color
                result = ctlOverLay_D_Color.GetValue
            Case CConst.TypeProgramKey.ctlOverLay_D_FontSize
                result = ctlOverLay_D_FontSize.GetValue
            Case CConst.TypeProgramKey.ctlOverLay_D_FontType
                result = ctlOverLay_D_FontType.GetValue
            Case CConst.TypeProgramKey.ctlOverLay_D_PrintPos
                result = ctlOverLay_D_PrintPos.GetValue
            Case CConst.TypeProgramKey.ctlOverLay_D_SetAdjustLR
                result = ctlOverLay_D_SetAdjustLR.GetValue
            Case CConst.TypeProgramKey.ctlOverLay_D_AmountAdjustLR
                ' CStr(False) gives "False". If the left/right set control returns "False", the
                ' stored horizontal value of the original date stamp is shown. Any other text,
                ' including "", shows the control's amount.
                If ctlOverLay_D_SetAdjustLR.GetValue <> CStr(False) Then
                    result = ctlOverLay_D_AmountAdjustLR.GetValue
                Else
                    ' The value comes from myOriginalProgramKey, not from the key being edited, so
                    ' it shows what was loaded, not any edit.
                    result = myOriginalProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Horizontal.Value
                End If
            Case CConst.TypeProgramKey.ctlOverLay_D_SetAdjustTB
                result = ctlOverLay_D_SetAdjustTB.GetValue
            Case CConst.TypeProgramKey.ctlOverLay_D_AmountAdjustTB
                ' Same rule as the date stamp left/right amount, applied to the top/bottom setting
                ' and the stored vertical value.
                If ctlOverLay_D_SetAdjustTB.GetValue <> CStr(False) Then
                    result = ctlOverLay_D_AmountAdjustTB.GetValue
                Else
                    result = myOriginalProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Vertical.Value
                End If
            Case CConst.TypeProgramKey.ctlOverLay_P
                result = ctlOverLay_P.GetValue
            Case CConst.TypeProgramKey.ctlOverLay_P_StartPage
                result = ctlOverLay_P_StartPage.GetValue
            Case CConst.TypeProgramKey.ctlOverLay_P_StartChapter
                result = ctlOverLay_P_StartChapter.GetValue
            Case CConst.TypeProgramKey.ctlOverLay_P_PageKind
                result = ctlOverLay_P_PageKind.GetValue
            Case CConst.TypeProgramKey.ctlOverLay_P_Color
                result = ctlOverLay_P_Color.GetValue
            Case CConst.TypeProgramKey.ctlOverLay_P_FontSize
                result = ctlOverLay_P_FontSize.GetValue
            Case CConst.TypeProgramKey.ctlOverLay_P_FontType
                result = ctlOverLay_P_FontType.GetValue
            Case CConst.TypeProgramKey.ctlOverLay_P_PrintPos
                result = ctlOverLay_P_PrintPos.GetValue
            Case CConst.TypeProgramKey.ctlOverLay_P_SetAdjustLR
                result = ctlOverLay_P_SetAdjustLR.GetValue
            Case CConst.TypeProgramKey.ctlOverLay_P_AmountAdjustLR
                ' The page stamp amounts follow the same "False" test, falling back to the
                ' PageStamp position values of the original key.
                If ctlOverLay_P_SetAdjustLR.GetValue <> CStr(False) Then
                    result = ctlOverLay_P_AmountAdjustLR.GetValue
                Else
                    result = myOriginalProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Horizontal.Value
                End If
            Case CConst.TypeProgramKey.ctlOverLay_P_SetAdjustTB
                result = ctlOverLay_P_SetAdjustTB.GetValue
            Case CConst.TypeProgramKey.ctlOverLay_P_AmountAdjustTB
                ' When the top/bottom set control returns "False", the original page stamp
                ' vertical value is displayed instead of the control's amount.
                If ctlOverLay_P_SetAdjustTB.GetValue <> CStr(False) Then
                    result = ctlOverLay_P_AmountAdjustTB.GetValue
                Else
                    result = myOriginalProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Vertical.Value
                End If
            Case CConst.TypeProgramKey.ctlOverLay_S
                result = ctlOverLay_S.GetValue
            Case CConst.TypeProgramKey.ctlOverLay_S_TypeSelect
                result = ctlOverLay_S_TypeSelect.GetValue
            Case CConst.TypeProgramKey.ctlOverLay_S_StampTypeUser
                result = ctlOverLay_S_StampTypeUser.GetValue
                ' In Visual Basic a String compared with Nothing is equal both when it is Nothing
                ' and when it is "". So an empty user stamp type from the control falls back to
                ' the original stamp's DownloadFileID.
                If result = Nothing Then
                    result = myOriginalProgramKey.PrintConfiguration.TextPrintInfo.Stamp.DownloadFileID
                End If
            Case CConst.TypeProgramKey.ctlOverLay_S_StampType
                result = ctlOverLay_S_StampType.GetValue
            Case CConst.TypeProgramKey.ctlOverLay_S_Color
                result = ctlOverLay_S_Color.GetValue
            Case CConst.TypeProgramKey.ctlOverLay_S_PrintPage
                result = ctlOverLay_S_PrintPage.GetValue
            Case CConst.TypeProgramKey.ctlOverLay_S_FontSize
                result = ctlOverLay_S_FontSize.GetValue
            Case CConst.TypeProgramKey.ctlOverLay_S_PrintPos
                result = ctlOverLay_S_PrintPos.GetValue
            Case CConst.TypeProgramKey.ctlOverLay_S_SetAdjustLR
                result = ctlOverLay_S_SetAdjustLR.GetValue
            Case CConst.TypeProgramKey.ctlOverLay_S_AmountAdjustLR
                ' The general stamp amounts use the same "False" test, with the Stamp position
                ' values of the original key as the fallback.
                If ctlOverLay_S_SetAdjustLR.GetValue <> CStr(False) Then
                    result = ctlOverLay_S_AmountAdjustLR.GetValue
                Else
                    result = myOriginalProgramKey.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Horizontal.Value
                End If
            Case CConst.TypeProgramKey.ctlOverLay_S_SetAdjustTB
                result = ctlOverLay_S_SetAdjustTB.GetValue
            Case CConst.TypeProgramKey.ctlOverLay_S_AmountAdjustTB
                ' When the top/bottom set control returns "False", the original stamp's vertical
                ' value is shown instead.
                If ctlOverLay_S_SetAdjustTB.GetValue <> CStr(False) Then
                    result = ctlOverLay_S_AmountAdjustTB.GetValue
                Else
                    result = myOriginalProgramKey.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Vertical.Value
                End If
            Case CConst.TypeProgramKey.ctlHeaderFooter
                result = ctlHeaderFooter.GetValue
            Case CConst.TypeProgramKey.ctlSharpNess
                result = ctlSharpNess.GetValue
        End Select
        ' The result is "" only when no case matched, or when the chosen control or fallback
        ' itself gave empty text.
        Return result
    End Function

#End Region
End Class
End Namespace
