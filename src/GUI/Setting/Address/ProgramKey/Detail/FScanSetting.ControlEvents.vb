' Lets the user edit one program key's scan settings through a set of editor controls, shows one
' editor at a time for the selected row of lstSetting, and checks the edited object when OK is
' pressed. AllInitialize docks every editor to Fill so that they all share one host area, and
' AllOff plus a single Visible = True then decides which one is seen. On OK, GUIToObject copies
' the editors into myEditProgramKey, and then the validator and two combination checks run against
' that object. Error icons, the combination error list and DialogResult are set from the results.
' DataChengedProcess refreshes a row's columns after an editor changes, using GetEditMode to mark
' values that differ from their defaults.
Imports CConst = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.DisableCombination

Namespace GUI.Setting.Address.ProgramKey.Detail
    Partial Public Class FScanSetting
        Inherits System.Windows.Forms.Form

#Region " Get Control "
        ''' <summary>
        ''' Maps a TypeProgramKey value to the editor control that handles it, so that callers can
        ''' reach an editor generically instead of naming each field. Any value with no case here
        ''' falls through to Nothing, so callers must check for Nothing before using the result.
        ''' </summary>
        Public Function GetControl(ByVal enmType As CConst.TypeProgramKey) As Windows.Forms.Control

            ' The set of cases here has to stay in step with lstSetting_SelectedIndexChanged,
            ' AllOff and AllInitialize. A new editor added to only some of them would be
            ' unreachable, never hidden, or not docked.
            Select Case enmType

                '共通
                Case CConst.TypeProgramKey.ctlResolution
                    Return ctlResolution
                Case CConst.TypeProgramKey.ctlFileFormat
                    Return ctlFileFormat
                Case CConst.TypeProgramKey.ctlSearchablepdf
                    Return ctlSearchablepdf
                Case CConst.TypeProgramKey.ctlDuplexMode
                    Return ctlDuplexMode
                Case CConst.TypeProgramKey.ctlOriginalImage
                    Return ctlOriginalImage
                Case CConst.TypeProgramKey.ctlAutoColor
                    Return ctlAutoColor
                Case CConst.TypeProgramKey.ctlDensity
                    Return ctlDensity
                Case CConst.TypeProgramKey.ctlBackDensity
                    Return ctlBackDensity
                Case CConst.TypeProgramKey.ctlBrightness
                    Return ctlBrightness

                '原稿編集
                Case CConst.TypeProgramKey.ctlSize
                    Return ctlSize
                Case CConst.TypeProgramKey.ctlOrientation
                    Return ctlOrientation
                Case CConst.TypeProgramKey.ctlFillImage
                    Return ctlFillImage
                Case CConst.TypeProgramKey.ctlBindDirection
                    Return ctlBindDirection
                Case CConst.TypeProgramKey.ctlSpecial
                    Return ctlSpecial
                Case CConst.TypeProgramKey.ctlThick
                    Return ctlThick
                Case CConst.TypeProgramKey.ctlBookCopy
                    Return ctlBookCopy
                Case CConst.TypeProgramKey.ctlPageCopy
                    Return ctlPageCopy
                Case CConst.TypeProgramKey.ctlZoom
                    Return ctlZoom
                Case CConst.TypeProgramKey.ctlDividedReading
                    Return ctlDividedReading
                Case CConst.TypeProgramKey.ctlNegPosReverse
                    Return ctlNegPosReverse
                Case CConst.TypeProgramKey.ctlNoImageAreaErase
                    Return ctlNoImageAreaErase
                Case CConst.TypeProgramKey.ctlErase
                    Return ctlErase
                Case CConst.TypeProgramKey.ctlStamp
                    Return ctlStamp
                Case CConst.TypeProgramKey.ctlStampComposit
                    Return ctlStampComposit

                'オーバーレイ（日付コピー）
                Case CConst.TypeProgramKey.ctlOverLay_D
                    Return ctlOverLay_D
                Case CConst.TypeProgramKey.ctlOverLay_D_DateFormat
                    Return ctlOverLay_D_DateFormat
                Case CConst.TypeProgramKey.ctlOverLay_D_TimeFormat
                    Return ctlOverLay_D_TimeFormat
                Case CConst.TypeProgramKey.ctlOverLay_D_PrintPage
                    Return ctlOverLay_D_PrintPage
                Case CConst.TypeProgramKey.ctlOverLay_D_Color
                    Return ctlOverLay_D_Color
                Case CConst.TypeProgramKey.ctlOverLay_D_FontSize
                    Return ctlOverLay_D_FontSize
                Case CConst.TypeProgramKey.ctlOverLay_D_FontType
                    Return ctlOverLay_D_FontType
                Case CConst.TypeProgramKey.ctlOverLay_D_PrintPos
                    Return ctlOverLay_D_PrintPos
                Case CConst.TypeProgramKey.ctlOverLay_D_SetAdjustLR
                    Return ctlOverLay_D_SetAdjustLR
                Case CConst.TypeProgramKey.ctlOverLay_D_AmountAdjustLR
                    Return ctlOverLay_D_AmountAdjustLR
                Case CConst.TypeProgramKey.ctlOverLay_D_SetAdjustTB
                    Return ctlOverLay_D_SetAdjustTB
                Case CConst.TypeProgramKey.ctlOverLay_D_AmountAdjustTB
                    Return ctlOverLay_D_AmountAdjustTB

                'オーバーレイ（ページ番号）
                Case CConst.TypeProgramKey.ctlOverLay_P
                    Return ctlOverLay_P
                Case CConst.TypeProgramKey.ctlOverLay_P_StartPage
                    Return ctlOverLay_P_StartPage
                Case CConst.TypeProgramKey.ctlOverLay_P_StartChapter
                    Return ctlOverLay_P_StartChapter
                Case CConst.TypeProgramKey.ctlOverLay_P_PageKind
                    Return ctlOverLay_P_PageKind
                Case CConst.TypeProgramKey.ctlOverLay_P_Color
                    Return ctlOverLay_P_Color
                Case CConst.TypeProgramKey.ctlOverLay_P_FontSize
                    Return ctlOverLay_P_FontSize
                Case CConst.TypeProgramKey.ctlOverLay_P_FontType
                    Return ctlOverLay_P_FontType
                Case CConst.TypeProgramKey.ctlOverLay_P_PrintPos
                    Return ctlOverLay_P_PrintPos
                Case CConst.TypeProgramKey.ctlOverLay_P_SetAdjustLR
                    Return ctlOverLay_P_SetAdjustLR
                Case CConst.TypeProgramKey.ctlOverLay_P_AmountAdjustLR
                    Return ctlOverLay_P_AmountAdjustLR
                Case CConst.TypeProgramKey.ctlOverLay_P_SetAdjustTB
                    Return ctlOverLay_P_SetAdjustTB
                Case CConst.TypeProgramKey.ctlOverLay_P_AmountAdjustTB
                    Return ctlOverLay_P_AmountAdjustTB

                'オーバーレイ（スタンプ）
                Case CConst.TypeProgramKey.ctlOverLay_S
                    Return ctlOverLay_S
                Case CConst.TypeProgramKey.ctlOverLay_S_TypeSelect
                    Return ctlOverLay_S_TypeSelect
                Case CConst.TypeProgramKey.ctlOverLay_S_StampTypeUser
                    Return ctlOverLay_S_StampTypeUser
                Case CConst.TypeProgramKey.ctlOverLay_S_StampType
                    Return ctlOverLay_S_StampType
                Case CConst.TypeProgramKey.ctlOverLay_S_Color
                    Return ctlOverLay_S_Color
                Case CConst.TypeProgramKey.ctlOverLay_S_PrintPage
                    Return ctlOverLay_S_PrintPage
                Case CConst.TypeProgramKey.ctlOverLay_S_FontSize
                    Return ctlOverLay_S_FontSize
                Case CConst.TypeProgramKey.ctlOverLay_S_PrintPos
                    Return ctlOverLay_S_PrintPos
                Case CConst.TypeProgramKey.ctlOverLay_S_SetAdjustLR
                    Return ctlOverLay_S_SetAdjustLR
                Case CConst.TypeProgramKey.ctlOverLay_S_AmountAdjustLR
                    Return ctlOverLay_S_AmountAdjustLR
                Case CConst.TypeProgramKey.ctlOverLay_S_SetAdjustTB
                    Return ctlOverLay_S_SetAdjustTB
                Case CConst.TypeProgramKey.ctlOverLay_S_AmountAdjustTB
                    Return ctlOverLay_S_AmountAdjustTB

                'ヘッダフッダ
                Case CConst.TypeProgramKey.ctlHeaderFooter
                    Return ctlHeaderFooter

                '先鋭度
                Case CConst.TypeProgramKey.ctlSharpNess
                    Return ctlSharpNess

            End Select

            ' Reached only for TypeProgramKey values that have no editor in the cases above.
            Return Nothing

        End Function
#End Region

#Region " GetEditMode "
        ''' <summary>
        ''' Returns the localized "EditMode_Update" marker when the displayed value differs from the
        ''' default, and an empty string when they match. Row column 0 shows this result, so an
        ''' empty result means the row looks unchanged. Example: "True" against "false" gives the
        ''' marker, "True" against "true" gives empty, and "ABC" against "abc" gives the marker
        ''' because only boolean words are compared without regard to case.
        ''' </summary>
        Private Function GetEditMode(ByVal strValue As String, ByVal strDefaultValue As String) As String
            Try
                ' Lowercasing is applied only when both strings are "true" or "false" in some
                ' casing, so mixed-case boolean text does not count as a change while every other
                ' string keeps a case-sensitive comparison. A Nothing argument throws here, and
                ' the exception is swallowed by the empty Catch.
                If (strValue.ToLower = "false" Or strValue.ToLower = "true") And (strDefaultValue.ToLower = "false" Or strDefaultValue.ToLower = "true") Then
                    strValue = strValue.ToLower
                    strDefaultValue = strDefaultValue.ToLower
                End If
                If strValue <> strDefaultValue Then
                    Return GetResource("EditMode_Update")
                Else
                    Return ""
                End If
            Catch ex As Exception
            Finally
            End Try
            ' Reached only when an exception was caught above. The empty result leaves the row
            ' without a change marker.
            Return ""
        End Function
#End Region

#Region " Control Event "

        ''' <summary>
        ''' Commits and checks the edit. The editors are written into myEditProgramKey first, then
        ''' old error marks are cleared, then the field validator and both combination checks run.
        ''' The dialog closes with OK only when none of them reports an error; otherwise a message
        ''' box is shown and the form stays open with the errors displayed.
        ''' </summary>
        Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
            Dim strErrMsg1 As String = ""
            Dim err As Boolean = False
            Dim strErrorMessage As String = ""

            ' Must come before every check below, because the checks read myEditProgramKey and not
            ' the editor controls. Without it they would test the values from before this edit.
            Call GUIToObject(myEditProgramKey)

            ' Clears column 4, the error icon column, on every row, so that marks from an earlier
            ' failed OK do not linger. The validator path below can set them again.
            For i As Integer = 0 To lstSetting.Items.Count - 1
                lstSetting.Items(i).SubItems(4).Text = "" 'Err Icon Blank
            Next

            'Combination Error Blank Message
            VisibleCombinationErrorList(False)

            'Combination Error Blank Message
            txtCombiErrorList.Text = ""

            '--------- Validate Check ---------
            If Utility.CProgramKey.Validator(myEditProgramKey, strErrMsg1, "", False, Now().ToString, myParameterInfo.IsSupportPrefixSuffix(myDeviceInfo)) = False Then
                ' The validator's failure only raises the flag here. The combination checks below
                ' still run, so the user sees field errors and combination errors after a single
                ' press.
                err = True

                '２番目以降は背景エラーダイアログを表示
                Call SetErrorMessageControl()

                'Validate Error Control Foucs Set
                Call SetFocusErrorControl()
            End If

            '--------- DisableCombination Error ---------
            If chkDisableCombination(myEditProgramKey, strErrorMessage) = False OrElse chkDisableComboStamp(myEditProgramKey, strErrorMessage) = False Then
                err = True
                ' Shows the accumulated combination messages, one per line, in the text box that
                ' was cleared and hidden at the start of this handler.
                txtCombiErrorList.Text = strErrorMessage
                VisibleCombinationErrorList(True)
            End If


            ' A single summary dialog covers every failure kind. Exit Sub skips the DialogResult
            ' assignment, so the form stays open for correction.
            If err Then
                myMessageBox.ShowErrorMsgBackDetail("Error_ErrorDataExist", "")
                Exit Sub
            End If

            ' Setting DialogResult on a form shown modally closes it, and the caller sees OK.
            Me.DialogResult = System.Windows.Forms.DialogResult.OK

        End Sub

        '--------- チェックボックス使用不可設定 ---------
        Private Function chkDisableCombination(ByVal objEditProgramKey As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey, ByRef strErrorMessage As String) As Boolean
            ' Checks myEditProgramKey against the disable-combination rules for its send group and
            ' appends one message line per violated rule to strErrorMessage. It returns True only
            ' when CheckCombination reports no violations. Example: two violated items become two
            ' message lines, each ending in vbCrLf, and the result is False. Text already in
            ' strErrorMessage is kept and added to, not replaced.
            Dim objDisableDefines As CDisableDefines = New CDisableDefines(myParameterInfo.DataFolderPath)
            Dim objDisableDefine As CDisableDefine
            Dim objErrors As ArrayList
            Dim strErrorMessages() As String
            Dim i As Integer
            ' The rule set is picked by the "ProgramKey" category and the key's SendGroup, so the
            ' same key can be checked against different rules depending on its send group.
            objDisableDefine = CDisableDefines.CreateDisableDefine("", "ProgramKey", objEditProgramKey.SendConfiguration.SendGroup)
            objErrors = objDisableDefine.CheckCombination(objEditProgramKey)
            ' When there are no errors this becomes ReDim (-1), which in VB.NET yields an empty
            ' array, so both loops below run zero times.
            ReDim strErrorMessages(objErrors.Count - 1)
            For i = 0 To objErrors.Count - 1
                ' Each ArrayList entry is cast to CDisableDefineItem. The localized text comes
                ' from the separately built CDisableDefines instance, which is loaded from the
                ' data folder path.
                strErrorMessages(i) = objDisableDefines.GetErrorMessage(CType(objErrors(i), CDisableDefineItem))
            Next i
            If strErrorMessages.Length > 0 Then
                For i = 0 To strErrorMessages.Length - 1
                    strErrorMessage = strErrorMessage & strErrorMessages(i) & vbCrLf
                Next i
            End If
            ' The result follows the error count, not the message text, so a rule that produced an
            ' empty message still makes the check fail.
            If objErrors.Count = 0 Then
                chkDisableCombination = True
            Else
                chkDisableCombination = False
            End If

        End Function

        ''' <summary>
        ''' Enforces a stamp limit for the "LongOrigin" special original mode. At most one of the
        ''' four text prints (Stamp, PageStamp, DateStamp, HeaderFooterStamp) may be enabled.
        ''' Example: in LongOrigin mode with the date stamp and the page stamp both on, stampCnt is
        ''' 2, one message line is appended and the result is False. Any other mode, or zero or one
        ''' enabled stamp, returns True and leaves strErrorMessage unchanged.
        ''' </summary>
        Private Function chkDisableComboStamp(ByVal objEditProgramKey As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey, ByRef strErrorMessage As String) As Boolean
            Dim stampCnt As Integer
            ' The mode is compared case-sensitively with "LongOrigin". Every other mode value
            ' skips the count and passes.
            If objEditProgramKey.ScanConfiguration.SpecialOriginModeType = "LongOrigin" Then
                stampCnt = 0
                If objEditProgramKey.PrintConfiguration.TextPrintInfo.Stamp.IsEnable = True Then
                    stampCnt = stampCnt + 1
                End If
                If objEditProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.IsEnable = True Then
                    stampCnt = stampCnt + 1
                End If
                If objEditProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.IsEnable = True Then
                    stampCnt = stampCnt + 1
                End If
                If objEditProgramKey.PrintConfiguration.TextPrintInfo.HeaderFooterStamp.IsEnable = True Then
                    stampCnt = stampCnt + 1
                End If
                ' Zero or one enabled stamp is allowed. The error starts at two.
                If stampCnt > 1 Then
                    ' The guard covers a caller that passes Nothing, so the concatenation below
                    ' starts from an empty string.
                    If strErrorMessage Is Nothing Then strErrorMessage = ""
                    strErrorMessage = strErrorMessage & CResource.GetResource("DisableCombination_LongOriginandStamps", "", "") & vbCrLf
                    chkDisableComboStamp = False
                    Exit Function
                Else
                    chkDisableComboStamp = True
                End If
            Else
                chkDisableComboStamp = True
            End If
            Exit Function

        End Function

        ''' <summary>
        ''' Closes with Cancel without calling GUIToObject, so this handler writes none of the
        ''' editors' values into myEditProgramKey.
        ''' </summary>
        Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click

            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel

        End Sub

        ''' <summary>
        ''' Shows the editor that matches the first selected row. SelectedIndexChanged also fires
        ''' while the selection is being cleared, with zero selected items. The count check then
        ''' leaves the current editor showing instead of blanking the panel.
        ''' </summary>
        Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSetting.SelectedIndexChanged
            If lstSetting.SelectedIndices.Count > 0 Then
                ' Because every editor is docked to Fill in the same area, all of them are hidden
                ' first. Otherwise the one shown before would stay visible on top of or under the
                ' new one.
                Call AllOff()
                ' The row's Tag is read as a TypeProgramKey. A value that matches no case leaves
                ' every editor hidden after AllOff.
                Select Case CType(lstSetting.Items(lstSetting.SelectedIndices(0)).Tag, CConst.TypeProgramKey)

                    '共通
                    Case CConst.TypeProgramKey.ctlResolution
                        ctlResolution.Visible = True
                    Case CConst.TypeProgramKey.ctlFileFormat
                        ctlFileFormat.Visible = True
                    Case CConst.TypeProgramKey.ctlSearchablepdf
                        ctlSearchablepdf.Visible = True
                    Case CConst.TypeProgramKey.ctlDuplexMode
                        ctlDuplexMode.Visible = True
                    Case CConst.TypeProgramKey.ctlOriginalImage
                        ctlOriginalImage.Visible = True
                    Case CConst.TypeProgramKey.ctlAutoColor
                        ctlAutoColor.Visible = True
                    Case CConst.TypeProgramKey.ctlDensity
                        ctlDensity.Visible = True
                    Case CConst.TypeProgramKey.ctlBackDensity
                        ctlBackDensity.Visible = True
                    Case CConst.TypeProgramKey.ctlBrightness
                        ctlBrightness.Visible = True

                    '原稿編集
                    Case CConst.TypeProgramKey.ctlSize
                        ctlSize.Visible = True
                    Case CConst.TypeProgramKey.ctlOrientation
                        ctlOrientation.Visible = True
                    Case CConst.TypeProgramKey.ctlFillImage
                        ctlFillImage.Visible = True
                    Case CConst.TypeProgramKey.ctlBindDirection
                        ctlBindDirection.Visible = True
                    Case CConst.TypeProgramKey.ctlSpecial
                        ctlSpecial.Visible = True
                    Case CConst.TypeProgramKey.ctlThick
                        ctlThick.Visible = True
                    Case CConst.TypeProgramKey.ctlBookCopy
                        ctlBookCopy.Visible = True
                    Case CConst.TypeProgramKey.ctlPageCopy
                        ctlPageCopy.Visible = True
                    Case CConst.TypeProgramKey.ctlZoom
                        ctlZoom.Visible = True
                    Case CConst.TypeProgramKey.ctlDividedReading
                        ctlDividedReading.Visible = True
                    Case CConst.TypeProgramKey.ctlNegPosReverse
                        ctlNegPosReverse.Visible = True
                    Case CConst.TypeProgramKey.ctlNoImageAreaErase
                        ctlNoImageAreaErase.Visible = True
                    Case CConst.TypeProgramKey.ctlErase
                        ctlErase.Visible = True
                    Case CConst.TypeProgramKey.ctlStamp
                        ctlStamp.Visible = True
                    Case CConst.TypeProgramKey.ctlStampComposit
                        ctlStampComposit.Visible = True

                    'オーバーレイ（日付コピー）
                    Case CConst.TypeProgramKey.ctlOverLay_D
                        ctlOverLay_D.Visible = True
                    Case CConst.TypeProgramKey.ctlOverLay_D_DateFormat
                        ctlOverLay_D_DateFormat.Visible = True
                    Case CConst.TypeProgramKey.ctlOverLay_D_TimeFormat
                        ctlOverLay_D_TimeFormat.Visible = True
                    Case CConst.TypeProgramKey.ctlOverLay_D_PrintPage
                        ctlOverLay_D_PrintPage.Visible = True
                    Case CConst.TypeProgramKey.ctlOverLay_D_Color
                        ctlOverLay_D_Color.Visible = True
                    Case CConst.TypeProgramKey.ctlOverLay_D_FontSize
                        ctlOverLay_D_FontSize.Visible = True
                    Case CConst.TypeProgramKey.ctlOverLay_D_FontType
                        ctlOverLay_D_FontType.Visible = True
                    Case CConst.TypeProgramKey.ctlOverLay_D_PrintPos
                        ctlOverLay_D_PrintPos.Visible = True
                    Case CConst.TypeProgramKey.ctlOverLay_D_SetAdjustLR
                        ctlOverLay_D_SetAdjustLR.Visible = True
                    Case CConst.TypeProgramKey.ctlOverLay_D_AmountAdjustLR
                        ctlOverLay_D_AmountAdjustLR.Visible = True
                    Case CConst.TypeProgramKey.ctlOverLay_D_SetAdjustTB
                        ctlOverLay_D_SetAdjustTB.Visible = True
                    Case CConst.TypeProgramKey.ctlOverLay_D_AmountAdjustTB
                        ctlOverLay_D_AmountAdjustTB.Visible = True

                    'オーバーレイ（ページ番号）
                    Case CConst.TypeProgramKey.ctlOverLay_P
                        ctlOverLay_P.Visible = True
                    Case CConst.TypeProgramKey.ctlOverLay_P_StartPage
                        ctlOverLay_P_StartPage.Visible = True
                    Case CConst.TypeProgramKey.ctlOverLay_P_StartChapter
                        ctlOverLay_P_StartChapter.Visible = True
                    Case CConst.TypeProgramKey.ctlOverLay_P_PageKind
                        ctlOverLay_P_PageKind.Visible = True
                    Case CConst.TypeProgramKey.ctlOverLay_P_Color
                        ctlOverLay_P_Color.Visible = True
                    Case CConst.TypeProgramKey.ctlOverLay_P_FontSize
                        ctlOverLay_P_FontSize.Visible = True
                    Case CConst.TypeProgramKey.ctlOverLay_P_FontType
                        ctlOverLay_P_FontType.Visible = True
                    Case CConst.TypeProgramKey.ctlOverLay_P_PrintPos
                        ctlOverLay_P_PrintPos.Visible = True
                    Case CConst.TypeProgramKey.ctlOverLay_P_SetAdjustLR
                        ctlOverLay_P_SetAdjustLR.Visible = True
                    Case CConst.TypeProgramKey.ctlOverLay_P_AmountAdjustLR
                        ctlOverLay_P_AmountAdjustLR.Visible = True
                    Case CConst.TypeProgramKey.ctlOverLay_P_SetAdjustTB
                        ctlOverLay_P_SetAdjustTB.Visible = True
                    Case CConst.TypeProgramKey.ctlOverLay_P_AmountAdjustTB
                        ctlOverLay_P_AmountAdjustTB.Visible = True

                    'オーバーレイ（スタンプ）
                    Case CConst.TypeProgramKey.ctlOverLay_S
                        ctlOverLay_S.Visible = True
                    Case CConst.TypeProgramKey.ctlOverLay_S_TypeSelect
                        ctlOverLay_S_TypeSelect.Visible = True
                    Case CConst.TypeProgramKey.ctlOverLay_S_StampTypeUser
                        ctlOverLay_S_StampTypeUser.Visible = True
                    Case CConst.TypeProgramKey.ctlOverLay_S_StampType
                        ctlOverLay_S_StampType.Visible = True
                    Case CConst.TypeProgramKey.ctlOverLay_S_Color
                        ctlOverLay_S_Color.Visible = True
                    Case CConst.TypeProgramKey.ctlOverLay_S_PrintPage
                        ctlOverLay_S_PrintPage.Visible = True
                    Case CConst.TypeProgramKey.ctlOverLay_S_FontSize
                        ctlOverLay_S_FontSize.Visible = True
                    Case CConst.TypeProgramKey.ctlOverLay_S_PrintPos
                        ctlOverLay_S_PrintPos.Visible = True
                    Case CConst.TypeProgramKey.ctlOverLay_S_SetAdjustLR
                        ctlOverLay_S_SetAdjustLR.Visible = True
                    Case CConst.TypeProgramKey.ctlOverLay_S_AmountAdjustLR
                        ctlOverLay_S_AmountAdjustLR.Visible = True
                    Case CConst.TypeProgramKey.ctlOverLay_S_SetAdjustTB
                        ctlOverLay_S_SetAdjustTB.Visible = True
                    Case CConst.TypeProgramKey.ctlOverLay_S_AmountAdjustTB
                        ctlOverLay_S_AmountAdjustTB.Visible = True

                    'ヘッダフッダ
                    Case CConst.TypeProgramKey.ctlHeaderFooter
                        ctlHeaderFooter.Visible = True

                    '先鋭度
                    Case CConst.TypeProgramKey.ctlSharpNess
                        ctlSharpNess.Visible = True

                End Select
            End If
        End Sub

        ''' <summary>
        ''' Hides every editor. Keep this list complete: an editor left out would stay visible after
        ''' another row is selected and overlap the new one.
        ''' </summary>
        Private Sub AllOff()

            ctlResolution.Visible = False
            ctlFileFormat.Visible = False
            ctlSearchablepdf.Visible = False
            ctlDuplexMode.Visible = False
            ctlOriginalImage.Visible = False
            ctlAutoColor.Visible = False
            ctlDensity.Visible = False
            ctlBackDensity.Visible = False
            ctlBrightness.Visible = False

            ctlSize.Visible = False
            ctlOrientation.Visible = False
            ctlFillImage.Visible = False
            ctlBindDirection.Visible = False
            ctlSpecial.Visible = False
            ctlThick.Visible = False
            ctlBookCopy.Visible = False
            ctlPageCopy.Visible = False
            ctlZoom.Visible = False
            ctlDividedReading.Visible = False
            ctlNegPosReverse.Visible = False
            ctlNoImageAreaErase.Visible = False
            ctlErase.Visible = False
            ctlStamp.Visible = False
            ctlStampComposit.Visible = False

            'オーバーレイ（日付コピー）
            ctlOverLay_D.Visible = False
            ctlOverLay_D_DateFormat.Visible = False
            ctlOverLay_D_TimeFormat.Visible = False
            ctlOverLay_D_PrintPage.Visible = False
            ctlOverLay_D_Color.Visible = False
            ctlOverLay_D_FontSize.Visible = False
            ctlOverLay_D_FontType.Visible = False
            ctlOverLay_D_PrintPos.Visible = False
            ctlOverLay_D_SetAdjustLR.Visible = False
            ctlOverLay_D_AmountAdjustLR.Visible = False
            ctlOverLay_D_SetAdjustTB.Visible = False
            ctlOverLay_D_AmountAdjustTB.Visible = False

            'オーバーレイ（ページ番号）
            ctlOverLay_P.Visible = False
            ctlOverLay_P_StartPage.Visible = False
            ctlOverLay_P_StartChapter.Visible = False
            ctlOverLay_P_PageKind.Visible = False
            ctlOverLay_P_Color.Visible = False
            ctlOverLay_P_FontSize.Visible = False
            ctlOverLay_P_FontType.Visible = False
            ctlOverLay_P_PrintPos.Visible = False
            ctlOverLay_P_SetAdjustLR.Visible = False
            ctlOverLay_P_AmountAdjustLR.Visible = False
            ctlOverLay_P_SetAdjustTB.Visible = False
            ctlOverLay_P_AmountAdjustTB.Visible = False

            'オーバーレイ（スタンプ）
            ctlOverLay_S.Visible = False
            ctlOverLay_S_TypeSelect.Visible = False
            ctlOverLay_S_StampTypeUser.Visible = False
            ctlOverLay_S_StampType.Visible = False
            ctlOverLay_S_Color.Visible = False
            ctlOverLay_S_PrintPage.Visible = False
            ctlOverLay_S_FontSize.Visible = False
            ctlOverLay_S_PrintPos.Visible = False
            ctlOverLay_S_SetAdjustLR.Visible = False
            ctlOverLay_S_AmountAdjustLR.Visible = False
            ctlOverLay_S_SetAdjustTB.Visible = False
            ctlOverLay_S_AmountAdjustTB.Visible = False

            'ヘッダフッダ
            ctlHeaderFooter.Visible = False

            '先鋭度
            ctlSharpNess.Visible = False

        End Sub

        ''' <summary>
        ''' Docks every editor to Fill, so each one fills the whole host area and the editors lie on
        ''' top of each other. Which one is seen then depends only on the Visible switching done in
        ''' AllOff and lstSetting_SelectedIndexChanged.
        ''' </summary>
        Private Sub AllInitialize()

            ctlResolution.Dock = System.Windows.Forms.DockStyle.Fill
            ctlFileFormat.Dock = System.Windows.Forms.DockStyle.Fill
            ctlSearchablepdf.Dock = System.Windows.Forms.DockStyle.Fill
            ctlDuplexMode.Dock = System.Windows.Forms.DockStyle.Fill
            ctlOriginalImage.Dock = System.Windows.Forms.DockStyle.Fill
            ctlAutoColor.Dock = System.Windows.Forms.DockStyle.Fill
            ctlDensity.Dock = System.Windows.Forms.DockStyle.Fill
            ctlBackDensity.Dock = System.Windows.Forms.DockStyle.Fill
            ctlBrightness.Dock = System.Windows.Forms.DockStyle.Fill

            ctlSize.Dock = System.Windows.Forms.DockStyle.Fill
            ctlOrientation.Dock = System.Windows.Forms.DockStyle.Fill
            ctlFillImage.Dock = System.Windows.Forms.DockStyle.Fill
            ctlBindDirection.Dock = System.Windows.Forms.DockStyle.Fill
            ctlSpecial.Dock = System.Windows.Forms.DockStyle.Fill
            ctlThick.Dock = System.Windows.Forms.DockStyle.Fill
            ctlBookCopy.Dock = System.Windows.Forms.DockStyle.Fill
            ctlPageCopy.Dock = System.Windows.Forms.DockStyle.Fill
            ctlZoom.Dock = System.Windows.Forms.DockStyle.Fill
            ctlDividedReading.Dock = System.Windows.Forms.DockStyle.Fill
            ctlNegPosReverse.Dock = System.Windows.Forms.DockStyle.Fill
            ctlNoImageAreaErase.Dock = System.Windows.Forms.DockStyle.Fill
            ctlErase.Dock = System.Windows.Forms.DockStyle.Fill
            ctlStamp.Dock = System.Windows.Forms.DockStyle.Fill
            ctlStampComposit.Dock = System.Windows.Forms.DockStyle.Fill

            'オーバーレイ（日付コピー）
            ctlOverLay_D.Dock = System.Windows.Forms.DockStyle.Fill
            ctlOverLay_D_DateFormat.Dock = System.Windows.Forms.DockStyle.Fill
            ctlOverLay_D_TimeFormat.Dock = System.Windows.Forms.DockStyle.Fill
            ctlOverLay_D_PrintPage.Dock = System.Windows.Forms.DockStyle.Fill
            ctlOverLay_D_Color.Dock = System.Windows.Forms.DockStyle.Fill
            ctlOverLay_D_FontSize.Dock = System.Windows.Forms.DockStyle.Fill
            ctlOverLay_D_FontType.Dock = System.Windows.Forms.DockStyle.Fill
            ctlOverLay_D_PrintPos.Dock = System.Windows.Forms.DockStyle.Fill
            ctlOverLay_D_SetAdjustLR.Dock = System.Windows.Forms.DockStyle.Fill
            ctlOverLay_D_AmountAdjustLR.Dock = System.Windows.Forms.DockStyle.Fill
            ctlOverLay_D_SetAdjustTB.Dock = System.Windows.Forms.DockStyle.Fill
            ctlOverLay_D_AmountAdjustTB.Dock = System.Windows.Forms.DockStyle.Fill

            'オーバーレイ（ページ番号）
            ctlOverLay_P.Dock = System.Windows.Forms.DockStyle.Fill
            ctlOverLay_P_StartPage.Dock = System.Windows.Forms.DockStyle.Fill
            ctlOverLay_P_StartChapter.Dock = System.Windows.Forms.DockStyle.Fill
            ctlOverLay_P_PageKind.Dock = System.Windows.Forms.DockStyle.Fill
            ctlOverLay_P_Color.Dock = System.Windows.Forms.DockStyle.Fill
            ctlOverLay_P_FontSize.Dock = System.Windows.Forms.DockStyle.Fill
            ctlOverLay_P_FontType.Dock = System.Windows.Forms.DockStyle.Fill
            ctlOverLay_P_PrintPos.Dock = System.Windows.Forms.DockStyle.Fill
            ctlOverLay_P_SetAdjustLR.Dock = System.Windows.Forms.DockStyle.Fill
            ctlOverLay_P_AmountAdjustLR.Dock = System.Windows.Forms.DockStyle.Fill
            ctlOverLay_P_SetAdjustTB.Dock = System.Windows.Forms.DockStyle.Fill
            ctlOverLay_P_AmountAdjustTB.Dock = System.Windows.Forms.DockStyle.Fill

            'オーバーレイ（スタンプ）
            ctlOverLay_S.Dock = System.Windows.Forms.DockStyle.Fill
            ctlOverLay_S_TypeSelect.Dock = System.Windows.Forms.DockStyle.Fill
            ctlOverLay_S_StampTypeUser.Dock = System.Windows.Forms.DockStyle.Fill
            ctlOverLay_S_StampType.Dock = System.Windows.Forms.DockStyle.Fill
            ctlOverLay_S_Color.Dock = System.Windows.Forms.DockStyle.Fill
            ctlOverLay_S_PrintPage.Dock = System.Windows.Forms.DockStyle.Fill
            ctlOverLay_S_FontSize.Dock = System.Windows.Forms.DockStyle.Fill
            ctlOverLay_S_PrintPos.Dock = System.Windows.Forms.DockStyle.Fill
            ctlOverLay_S_SetAdjustLR.Dock = System.Windows.Forms.DockStyle.Fill
            ctlOverLay_S_AmountAdjustLR.Dock = System.Windows.Forms.DockStyle.Fill
            ctlOverLay_S_SetAdjustTB.Dock = System.Windows.Forms.DockStyle.Fill
            ctlOverLay_S_AmountAdjustTB.Dock = System.Windows.Forms.DockStyle.Fill

            'ヘッダフッダ
            ctlHeaderFooter.Dock = System.Windows.Forms.DockStyle.Fill

            '先鋭度
            ctlSharpNess.Dock = System.Windows.Forms.DockStyle.Fill

        End Sub

        ''' <summary>
        ''' Fills the editors' dropdown lists. Resolution, file format, original image and special
        ''' original lists are built from myEditProgramKey, and the file format list also uses the
        ''' device's compact XPS flag. So myEditProgramKey and myDeviceInfo must already be set when
        ''' this runs. Auto color and back density each receive two lists, and the other editors
        ''' receive fixed lists.
        ''' </summary>
        Private Sub InitCombo()
            '読込解像度項目設定
            ctlResolution.InitCombo(CProgramKey.GetResolutionItemList(myEditProgramKey))
            'ファイルフォーマットDataSource設定
            ctlFileFormat.InitCombo(CProgramKey.GetFileFormatMoselItemList(myEditProgramKey, myDeviceInfo.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.ExtensionFunction.IsCompactXps))
            '読込原稿設定項目設定
            ctlOriginalImage.InitCombo(CProgramKey.GetOriginalImageMoselItemList(myEditProgramKey))
            '自動読み込みDataSource設定
            ctlAutoColor.InitCombo(CProgramKey.GetAutoColorMoselItemList(), CProgramKey.GetAutoColorMonoItemList())
            '濃度
            ctlDensity.InitCombo(CProgramKey.GetDensityItemList())
            '下地調整レベル、色かぶり除去レベル
            ctlBackDensity.InitCombo(CProgramKey.GetBackDensityItemList(), CProgramKey.GetColorGroundRemovalItemList())
            '輝度
            ctlBrightness.InitCombo(CProgramKey.GetBrightnessItemList())
            '特殊原稿モード
            ctlSpecial.InitCombo(CProgramKey.GetSpecialOriginItemList(myEditProgramKey))
            'シャープネス
            ctlSharpNess.InitCombo(CProgramKey.GetSharpnessItemList())
        End Sub

        'Encrypt ON 選択時 Password 項目をActiveにする
        Private Sub rdoEntryOn_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoEntryOn_Acs.CheckedChanged
            '指定可
            SetEnableSetting(rdoEntryOn_Acs.Checked)
        End Sub

        'Encrypt False 選択時にPassword 項目をNot Active にする
        Private Sub rdoEntryFalse_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoEntryFalse_Acs.CheckedChanged
            ' Stays False, which disables the PDF encryption controls, unless this radio button is
            ' unchecked and the current file format is a PDF type.
            Dim enableEncr As Boolean = False
            '指定可
            SetEnableSetting(Not rdoEntryFalse_Acs.Checked)

            ' When this radio button is unchecked, the other choice is in effect and encryption
            ' entry is possible. It is then allowed only for PDF output. Example: a format of
            ' "Tiff" leaves enableEncr False, while "Pdf" or "CompactPdf" sets it to True.
            If Not rdoEntryFalse_Acs.Checked Then
                Dim FileFormat As String = ""
                Dim Colorctl As String = ""
                Dim decrptData As String = ""

                ' The file format is read from the editor control, not from myEditProgramKey, so
                ' the result follows what is currently selected on screen. Only FileFormat is used
                ' here.
                ctlFileFormat.GetData(FileFormat, Colorctl, decrptData)
                If FileFormat = "Pdf" OrElse FileFormat = "CompactPdf" Then
                    enableEncr = True
                End If
            End If

            ' Runs whether the radio button was just checked or unchecked, so the PDF encryption
            ' controls are always updated to the latest state.
            SetControlEnablePdfEncrypt(enableEncr)
        End Sub

        ''' <summary>
        ''' Refreshes one lstSetting row after its editor's data changes. Column 0 gets the change
        ''' marker from GetEditMode, which compares the display data with the default data. Column 3
        ''' gets the text to show for the value. Column 4 is emptied, because the edited value has
        ''' not been checked again. intListIndex must be a valid row index: the guard skips only an
        ''' empty list, not an index that is out of range.
        ''' </summary>
        Private Sub DataChengedProcess(ByVal intListIndex As Integer, ByVal enmType As CConst.TypeProgramKey)
            With lstSetting
                If .Items.Count > 0 Then
                    .Items(intListIndex).SubItems(0).Text = GetEditMode(GetDisplayData(enmType), GetDefaultData(enmType))
                    .Items(intListIndex).SubItems(3).Text = GetDisplayValue(enmType)
                    .Items(intListIndex).SubItems(4).Text = "" 'Err Icon Blank
                End If
            End With
        End Sub

#End Region

    End Class
End Namespace
