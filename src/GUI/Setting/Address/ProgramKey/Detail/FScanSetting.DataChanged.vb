Imports CConst = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailBase

Namespace GUI.Setting.Address.ProgramKey.Detail
    Partial Public Class FScanSetting
        Inherits Form
        ''' <summary>
        ''' Add event handler
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub AddHandlerProcess()
            ' Call this once per form instance. AddHandler does not check for an existing
            ' subscription, so a second call would run every handler, and record every change,
            ' twice.
            AddHandler ctlResolution.DataChanged, AddressOf ctlResolution_DataChanged
            ' Each control's DataChanged event is wired to the handler of the matching name. Each
            ' handler in this file calls DataChengedProcess with the sender's Tag and a
            ' TypeProgramKey member of the same name. If a control were wired to another control's
            ' handler, its change would be recorded under that other setting's key while still
            ' passing its own Tag.
            AddHandler ctlFileFormat.DataChanged, AddressOf ctlFileFormat_DataChanged
            AddHandler ctlSearchablepdf.DataChanged, AddressOf ctlSearchablepdf_DataChanged
            AddHandler ctlDuplexMode.DataChanged, AddressOf ctlDuplexMode_DataChanged
            AddHandler ctlOriginalImage.DataChanged, AddressOf ctlOriginalImage_DataChanged
            AddHandler ctlAutoColor.DataChanged, AddressOf ctlAutoColor_DataChanged
            AddHandler ctlDensity.DataChanged, AddressOf ctlDensity_DataChanged
            AddHandler ctlBackDensity.DataChanged, AddressOf ctlBackDensity_DataChanged
            AddHandler ctlBrightness.DataChanged, AddressOf ctlBrightness_DataChanged
            AddHandler ctlSize.DataChanged, AddressOf ctlSize_DataChanged
            AddHandler ctlOrientation.DataChanged, AddressOf ctlOrientation_DataChanged
            AddHandler ctlFillImage.DataChanged, AddressOf ctlFillImage_DataChanged
            AddHandler ctlBindDirection.DataChanged, AddressOf ctlBindDirection_DataChanged
            AddHandler ctlSpecial.DataChanged, AddressOf ctlSpecial_DataChanged
            AddHandler ctlThick.DataChanged, AddressOf ctlThick_DataChanged
            AddHandler ctlBookCopy.DataChanged, AddressOf ctlBookCopy_DataChanged
            AddHandler ctlPageCopy.DataChanged, AddressOf ctlPageCopy_DataChanged
            AddHandler ctlZoom.DataChanged, AddressOf ctlZoom_DataChanged
            AddHandler ctlDividedReading.DataChanged, AddressOf ctlDividedReading_DataChanged
            AddHandler ctlNegPosReverse.DataChanged, AddressOf ctlNegPosReverse_DataChanged
            AddHandler ctlNoImageAreaErase.DataChanged, AddressOf ctlNoImageAreaErase_DataChanged
            AddHandler ctlErase.DataChanged, AddressOf ctlErase_DataChanged
            AddHandler ctlStamp.DataChanged, AddressOf ctlStamp_DataChanged
            AddHandler ctlStampComposit.DataChanged, AddressOf ctlStampComposit_DataChanged
            ' This begins the date overlay block. The ctlOverLay_D handler passes its checkbox
            ' state to SetControlEnablePrintOverLay_Date. The ctlOverLay_D_* controls that follow
            ' only record their own changes, except the two SetAdjust controls, which also set the
            ' enable state of their amount controls.
            AddHandler ctlOverLay_D.DataChanged, AddressOf ctlOverLay_D_DataChanged
            AddHandler ctlOverLay_D_DateFormat.DataChanged, AddressOf ctlOverLay_D_DateFormat_DataChanged
            AddHandler ctlOverLay_D_TimeFormat.DataChanged, AddressOf ctlOverLay_D_TimeFormat_DataChanged
            AddHandler ctlOverLay_D_PrintPage.DataChanged, AddressOf ctlOverLay_D_PrintPage_DataChanged
            AddHandler ctlOverLay_D_Color.DataChanged, AddressOf ctlOverLay_D_Color_DataChanged
            AddHandler ctlOverLay_D_FontSize.DataChanged, AddressOf ctlOverLay_D_FontSize_DataChanged
            AddHandler ctlOverLay_D_FontType.DataChanged, AddressOf ctlOverLay_D_FontType_DataChanged
            AddHandler ctlOverLay_D_PrintPos.DataChanged, AddressOf ctlOverLay_D_PrintPos_DataChanged
            ' The SetAdjustLR handler sets the enable state of ctlOverLay_D_AmountAdjustLR,
            ' registered on the next line. Each line subscribes a different control's event, so
            ' their order in this list does not change when either handler runs.
            AddHandler ctlOverLay_D_SetAdjustLR.DataChanged, AddressOf ctlOverLay_D_SetAdjustLR_DataChanged
            AddHandler ctlOverLay_D_AmountAdjustLR.DataChanged, AddressOf ctlOverLay_D_AmountAdjustLR_DataChanged
            AddHandler ctlOverLay_D_SetAdjustTB.DataChanged, AddressOf ctlOverLay_D_SetAdjustTB_DataChanged
            AddHandler ctlOverLay_D_AmountAdjustTB.DataChanged, AddressOf ctlOverLay_D_AmountAdjustTB_DataChanged
            ' This begins the page overlay block. It mirrors the date block: the ctlOverLay_P
            ' checkbox drives SetControlEnablePrintOverLay_Page, and each ctlOverLay_P_* control
            ' is paired with a handler of the same name.
            AddHandler ctlOverLay_P.DataChanged, AddressOf ctlOverLay_P_DataChanged
            AddHandler ctlOverLay_P_StartPage.DataChanged, AddressOf ctlOverLay_P_StartPage_DataChanged
            AddHandler ctlOverLay_P_StartChapter.DataChanged, AddressOf ctlOverLay_P_StartChapter_DataChanged
            AddHandler ctlOverLay_P_PageKind.DataChanged, AddressOf ctlOverLay_P_PageKind_DataChanged
            AddHandler ctlOverLay_P_Color.DataChanged, AddressOf ctlOverLay_P_Color_DataChanged
            AddHandler ctlOverLay_P_FontSize.DataChanged, AddressOf ctlOverLay_P_FontSize_DataChanged
            AddHandler ctlOverLay_P_FontType.DataChanged, AddressOf ctlOverLay_P_FontType_DataChanged
            AddHandler ctlOverLay_P_PrintPos.DataChanged, AddressOf ctlOverLay_P_PrintPos_DataChanged
            AddHandler ctlOverLay_P_SetAdjustLR.DataChanged, AddressOf ctlOverLay_P_SetAdjustLR_DataChanged
            AddHandler ctlOverLay_P_AmountAdjustLR.DataChanged, AddressOf ctlOverLay_P_AmountAdjustLR_DataChanged
            AddHandler ctlOverLay_P_SetAdjustTB.DataChanged, AddressOf ctlOverLay_P_SetAdjustTB_DataChanged
            AddHandler ctlOverLay_P_AmountAdjustTB.DataChanged, AddressOf ctlOverLay_P_AmountAdjustTB_DataChanged
            ' This begins the stamp overlay block. Each ctlOverLay_S_* control is paired with the
            ' handler of the same name, as in the date and page blocks.
            AddHandler ctlOverLay_S.DataChanged, AddressOf ctlOverLay_S_DataChanged
            AddHandler ctlOverLay_S_TypeSelect.DataChanged, AddressOf ctlOverLay_S_TypeSelect_DataChanged
            AddHandler ctlOverLay_S_StampTypeUser.DataChanged, AddressOf ctlOverLay_S_StampTypeUser_DataChanged
            ' ctlHeaderFooter is registered among the stamp overlay controls. Its position in this
            ' list has no effect, because each AddHandler here targets a separate event with a
            ' single handler.
            AddHandler ctlHeaderFooter.DataChanged, AddressOf ctlHeaderFooter_DataChanged
            AddHandler ctlOverLay_S_StampType.DataChanged, AddressOf ctlOverLay_S_StampType_DataChanged
            AddHandler ctlOverLay_S_Color.DataChanged, AddressOf ctlOverLay_S_Color_DataChanged
            AddHandler ctlOverLay_S_PrintPage.DataChanged, AddressOf ctlOverLay_S_PrintPage_DataChanged
            AddHandler ctlOverLay_S_FontSize.DataChanged, AddressOf ctlOverLay_S_FontSize_DataChanged
            AddHandler ctlOverLay_S_PrintPos.DataChanged, AddressOf ctlOverLay_S_PrintPos_DataChanged
            AddHandler ctlOverLay_S_SetAdjustLR.DataChanged, AddressOf ctlOverLay_S_SetAdjustLR_DataChanged
            AddHandler ctlOverLay_S_AmountAdjustLR.DataChanged, AddressOf ctlOverLay_S_AmountAdjustLR_DataChanged
            AddHandler ctlOverLay_S_SetAdjustTB.DataChanged, AddressOf ctlOverLay_S_SetAdjustTB_DataChanged
            AddHandler ctlOverLay_S_AmountAdjustTB.DataChanged, AddressOf ctlOverLay_S_AmountAdjustTB_DataChanged
            ' ctlSharpNess is registered last, but its handler sits just after the file format
            ' handler. Registration order and handler order in the file are independent of each
            ' other.
            AddHandler ctlSharpNess.DataChanged, AddressOf ctlSharpNess_DataChanged
        End Sub

        ''' <summary>
        ''' Handlers shaped like this one only record the change. They alter no other control's
        ''' enable state, so adding a dependency means adding a call here.
        ''' </summary>
        Private Sub ctlResolution_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
            ' DirectCast throws InvalidCastException if sender is not a Control. CInt throws if
            ' Tag holds text that is not a number, while a Tag of Nothing becomes 0. The second
            ' argument names the changed setting independently of the Tag.
            DataChengedProcess(CInt(DirectCast(sender, Control).Tag), CConst.TypeProgramKey.ctlResolution)
        End Sub

        ''' <summary>
        ''' Of the handlers here, only this one reads a control's value through GetData, and only
        ''' this one drives the PDF encryption controls.
        ''' </summary>
        Private Sub ctlFileFormat_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
            ' The out values start as empty strings, so the comparison below sees an empty string
            ' rather than Nothing if GetData leaves them unchanged.
            Dim type As String = ""
            Dim data As String = ""
            Dim flg As String = ""
            ' GetData supplies type, data and flg, and only type decides the branch below. For
            ' example, a type of "CompactPdf" enables the encryption controls, while "Tiff" or an
            ' empty string disables them.
            ctlFileFormat.GetData(type, data, flg)
            ' The match is on the exact type strings from GetData. Any other type, an empty one
            ' included, falls to the Else branch and disables encryption.
            If type = "Pdf" OrElse type = "CompactPdf" Then
                ' Pdf encryption is available only for the PDF file formats
                SetControlEnablePdfEncrypt(True)
            Else
                ' Every non-PDF format disables the encryption controls, so they cannot stay
                ' usable after the format moves away from PDF.
                SetControlEnablePdfEncrypt(False)
            End If
            ' The encryption enable state is set first and the change is recorded afterwards,
            ' whichever format was chosen.
            DataChengedProcess(CInt(DirectCast(sender, Control).Tag), CConst.TypeProgramKey.ctlFileFormat)
        End Sub

        ''' <summary>
        ''' Sharpness changes are only recorded, and no enable state in this file depends on this
        ''' setting.
        ''' </summary>
        Private Sub ctlSharpNess_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
            DataChengedProcess(CInt(DirectCast(sender, Control).Tag), CConst.TypeProgramKey.ctlSharpNess)
        End Sub

        ''' <summary>
        ''' The searchable PDF handler is the only one here that refreshes two enable states, and it
        ''' does so after recording the change.
        ''' </summary>
        Private Sub ctlSearchablepdf_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
            ' Because the change is recorded first, an exception from this line, such as from a
            ' non-numeric Tag, stops the handler before either enable state below is refreshed.
            DataChengedProcess(CInt(DirectCast(sender, Control).Tag), CConst.TypeProgramKey.ctlSearchablepdf)
            ' This handler records the change first and then refreshes the searchable PDF and
            ' outline PDF enable states, the reverse of the order in the file format handler.
            SetControlEnablectlSearchablepdf_Searchablepdf()
            ' Neither refresh call receives the sender or any value from this handler. The outline
            ' PDF refresh always runs after the searchable PDF refresh.
            SetControlEnablectlSearchablepdf_OutlinePdf()
        End Sub

        Private Sub ctlDuplexMode_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
            ' Duplex mode is only recorded, and no other control's enable state changes here.
            DataChengedProcess(CInt(DirectCast(sender, Control).Tag), CConst.TypeProgramKey.ctlDuplexMode)
        End Sub

        Private Sub ctlOriginalImage_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
            DataChengedProcess(CInt(DirectCast(sender, Control).Tag), CConst.TypeProgramKey.ctlOriginalImage)
        End Sub

        Private Sub ctlAutoColor_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
            DataChengedProcess(CInt(DirectCast(sender, Control).Tag), CConst.TypeProgramKey.ctlAutoColor)
        End Sub

        Private Sub ctlDensity_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
            ' Density and back density are recorded under separate TypeProgramKey members, and
            ' neither handler touches the other control.
            DataChengedProcess(CInt(DirectCast(sender, Control).Tag), CConst.TypeProgramKey.ctlDensity)
        End Sub

        Private Sub ctlBackDensity_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
            DataChengedProcess(CInt(DirectCast(sender, Control).Tag), CConst.TypeProgramKey.ctlBackDensity)
        End Sub

        Private Sub ctlBrightness_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
            DataChengedProcess(CInt(DirectCast(sender, Control).Tag), CConst.TypeProgramKey.ctlBrightness)
        End Sub

        ''' <summary>
        ''' This handler declares only sender, unlike most handlers here. Its body uses nothing but
        ''' sender, so the result it passes to DataChengedProcess matches the two-parameter
        ''' handlers.
        ''' </summary>
        Private Sub ctlSize_DataChanged(ByVal sender As Object)
            DataChengedProcess(CInt(DirectCast(sender, Control).Tag), CConst.TypeProgramKey.ctlSize)
        End Sub

        Private Sub ctlOrientation_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
            DataChengedProcess(CInt(DirectCast(sender, Control).Tag), CConst.TypeProgramKey.ctlOrientation)
        End Sub

        Private Sub ctlFillImage_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
            DataChengedProcess(CInt(DirectCast(sender, Control).Tag), CConst.TypeProgramKey.ctlFillImage)
        End Sub

        Private Sub ctlBindDirection_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
            DataChengedProcess(CInt(DirectCast(sender, Control).Tag), CConst.TypeProgramKey.ctlBindDirection)
        End Sub

        Private Sub ctlSpecial_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
            DataChengedProcess(CInt(DirectCast(sender, Control).Tag), CConst.TypeProgramKey.ctlSpecial)
        End Sub

        Private Sub ctlThick_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
            DataChengedProcess(CInt(DirectCast(sender, Control).Tag), CConst.TypeProgramKey.ctlThick)
        End Sub

        ''' <summary>
        ''' Like the size handler, this one declares only sender, and it records the change the same
        ''' way.
        ''' </summary>
        Private Sub ctlBookCopy_DataChanged(ByVal sender As Object)
            DataChengedProcess(CInt(DirectCast(sender, Control).Tag), CConst.TypeProgramKey.ctlBookCopy)
        End Sub

        Private Sub ctlPageCopy_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
            DataChengedProcess(CInt(DirectCast(sender, Control).Tag), CConst.TypeProgramKey.ctlPageCopy)
        End Sub

        Private Sub ctlZoom_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
            DataChengedProcess(CInt(DirectCast(sender, Control).Tag), CConst.TypeProgramKey.ctlZoom)
        End Sub

        Private Sub ctlDividedReading_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
            DataChengedProcess(CInt(DirectCast(sender, Control).Tag), CConst.TypeProgramKey.ctlDividedReading)
        End Sub

        Private Sub ctlNegPosReverse_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
            DataChengedProcess(CInt(DirectCast(sender, Control).Tag), CConst.TypeProgramKey.ctlNegPosReverse)
        End Sub

        Private Sub ctlNoImageAreaErase_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
            DataChengedProcess(CInt(DirectCast(sender, Control).Tag), CConst.TypeProgramKey.ctlNoImageAreaErase)
        End Sub

        ''' <summary>
        ''' Erase is also a sender-only handler that only records the change. It is separate from
        ''' ctlNoImageAreaErase, which is recorded under its own key.
        ''' </summary>
        Private Sub ctlErase_DataChanged(ByVal sender As Object)
            DataChengedProcess(CInt(DirectCast(sender, Control).Tag), CConst.TypeProgramKey.ctlErase)
        End Sub

        ''' <summary>
        ''' Stamp and stamp composite are recorded under separate keys. Neither handler changes the
        ''' enable state of the stamp overlay controls in this file.
        ''' </summary>
        Private Sub ctlStamp_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
            DataChengedProcess(CInt(DirectCast(sender, Control).Tag), CConst.TypeProgramKey.ctlStamp)
        End Sub

        Private Sub ctlStampComposit_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
            DataChengedProcess(CInt(DirectCast(sender, Control).Tag), CConst.TypeProgramKey.ctlStampComposit)
        End Sub

        Private Sub ctlOverLay_D_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
            ' The checkbox of ctlOverLay_D itself is read rather than the sender, and its state
            ' goes straight to SetControlEnablePrintOverLay_Date before the change is recorded.
            SetControlEnablePrintOverLay_Date(ctlOverLay_D.chkData_Acs.Checked)
            ' SetControlEnablePrintOverLay_Date runs before this line. If that call throws, this
            ' line is not reached and the overlay change is not recorded.
            DataChengedProcess(CInt(DirectCast(sender, Control).Tag), CConst.TypeProgramKey.ctlOverLay_D)
        End Sub

        Private Sub ctlOverLay_D_DateFormat_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
            ' The date format, time format and the other date overlay detail handlers only record.
            ' Whether they can be edited at all is decided by the ctlOverLay_D handler above.
            DataChengedProcess(CInt(DirectCast(sender, Control).Tag), CConst.TypeProgramKey.ctlOverLay_D_DateFormat)
        End Sub

        Private Sub ctlOverLay_D_TimeFormat_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
            DataChengedProcess(CInt(DirectCast(sender, Control).Tag), CConst.TypeProgramKey.ctlOverLay_D_TimeFormat)
        End Sub

        Private Sub ctlOverLay_D_PrintPage_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
            DataChengedProcess(CInt(DirectCast(sender, Control).Tag), CConst.TypeProgramKey.ctlOverLay_D_PrintPage)
        End Sub

        Private Sub ctlOverLay_D_Color_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
            DataChengedProcess(CInt(DirectCast(sender, Control).Tag), CConst.TypeProgramKey.ctlOverLay_D_Color)
        End Sub

        Private Sub ctlOverLay_D_FontSize_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
            DataChengedProcess(CInt(DirectCast(sender, Control).Tag), CConst.TypeProgramKey.ctlOverLay_D_FontSize)
        End Sub

        Private Sub ctlOverLay_D_FontType_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
            DataChengedProcess(CInt(DirectCast(sender, Control).Tag), CConst.TypeProgramKey.ctlOverLay_D_FontType)
        End Sub

        Private Sub ctlOverLay_D_PrintPos_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
            DataChengedProcess(CInt(DirectCast(sender, Control).Tag), CConst.TypeProgramKey.ctlOverLay_D_PrintPos)
        End Sub

        Private Sub ctlOverLay_D_SetAdjustLR_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
            ' GetValue returns text, so only the exact string "False" (CStr(False)) disables the
            ' left-right amount control. Any other value, an empty string included, enables it.
            ' IIf evaluates both branches, which does no harm here because both are constants.
            SetControlEnable4AmountAdjust(CBool(IIf(ctlOverLay_D_SetAdjustLR.GetValue() = CStr(False), False, True)), CConst.TypeProgramKey.ctlOverLay_D_AmountAdjustLR)
            ' The dependent amount control's enable state is updated before the change is
            ' recorded, the same order used by the date, page and file format handlers.
            DataChengedProcess(CInt(DirectCast(sender, Control).Tag), CConst.TypeProgramKey.ctlOverLay_D_SetAdjustLR)
        End Sub

        ''' <summary>
        ''' This handler only records the amount. Its enable state is set by the SetAdjustLR
        ''' handler, so when SetAdjustLR reads "False" this control is disabled and can raise no
        ''' edits from the user.
        ''' </summary>
        Private Sub ctlOverLay_D_AmountAdjustLR_DataChanged(ByVal sender As Object)
            DataChengedProcess(CInt(DirectCast(sender, Control).Tag), CConst.TypeProgramKey.ctlOverLay_D_AmountAdjustLR)
        End Sub

        Private Sub ctlOverLay_D_SetAdjustTB_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
            ' Same rule as the left-right setting: only the text "False" disables the top-bottom
            ' amount control, and anything else enables it.
            SetControlEnable4AmountAdjust(CBool(IIf(ctlOverLay_D_SetAdjustTB.GetValue() = CStr(False), False, True)), CConst.TypeProgramKey.ctlOverLay_D_AmountAdjustTB)
            ' Traced example: when GetValue returns "True", the comparison with "False" fails, IIf
            ' yields True, and the top-bottom amount control is enabled. When GetValue returns
            ' "False", IIf yields False and the control is disabled. The change to SetAdjustTB is
            ' recorded afterwards in either case.
            DataChengedProcess(CInt(DirectCast(sender, Control).Tag), CConst.TypeProgramKey.ctlOverLay_D_SetAdjustTB)
        End Sub

        ''' <summary>
        ''' The top-bottom amount only records here. Its enable state comes from the SetAdjustTB
        ''' handler, just as the left-right amount's comes from SetAdjustLR.
        ''' </summary>
        Private Sub ctlOverLay_D_AmountAdjustTB_DataChanged(ByVal sender As Object)
            DataChengedProcess(CInt(DirectCast(sender, Control).Tag), CConst.TypeProgramKey.ctlOverLay_D_AmountAdjustTB)
        End Sub

        Private Sub ctlOverLay_P_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
            ' Same pattern as the date overlay: the page overlay checkbox state drives
            ' SetControlEnablePrintOverLay_Page before the change is recorded.
            SetControlEnablePrintOverLay_Page(ctlOverLay_P.chkData_Acs.Checked)
            ' The call above receives Checked unchanged, True or False. Either way, this line then
            ' records the change under the ctlOverLay_P key, so an exception in that call would
            ' skip the record.
            DataChengedProcess(CInt(DirectCast(sender, Control).Tag), CConst.TypeProgramKey.ctlOverLay_P)
        End Sub

        Private Sub ctlOverLay_P_StartPage_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
            ' The page overlay detail handlers shown from here on only record their change. Unlike
            ' the date overlay's SetAdjust pair, they set no enable states.
            DataChengedProcess(CInt(DirectCast(sender, Control).Tag), CConst.TypeProgramKey.ctlOverLay_P_StartPage)
        End Sub

        Private Sub ctlOverLay_P_StartChapter_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
            DataChengedProcess(CInt(DirectCast(sender, Control).Tag), CConst.TypeProgramKey.ctlOverLay_P_StartChapter)
        End Sub

        Private Sub ctlOverLay_P_PageKind_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
            ' Page kind is recorded under its own key. No other page overlay control's enable
            ' state depends on it in this file.
            DataChengedProcess(CInt(DirectCast(sender, Control).Tag), CConst.TypeProgramKey.ctlOverLay_P_PageKind)
        End Sub

        Private Sub ctlOverLay_P_Color_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
            ' The page overlay colour is recorded under its own key, separate from the date
            ' overlay colour, even though both handlers share the same single-call shape.
            DataChengedProcess(CInt(DirectCast(sender, Control).Tag), CConst.TypeProgramKey.ctlOverLay_P_Color)
        End Sub

    End Class
End Namespace
