' Validates a fax permanent-setting object against a definition object, field by field, and
' reports the outcome as a Boolean. Each Valids overload first clears the shared
' Validater.ErrorLists. It then passes every checked value, together with its counterpart in the
' definition object, to the inherited chkDefineItem. Whenever that returns False, it calls
' setErrorItem with a Constant.Fixed.FAX code. The outcome is read back from Validater.ErrorLists
' rather than tracked locally, so that list is the state linking the checks, the return value and
' any caller that inspects errors afterwards. Because each call begins by clearing the list,
' errors from one call do not survive a later call to either overload.
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent
Namespace Define.Valid.DevicePermanentSetting
    ''' <summary>
    ''' Both overloads are Shared and keep no instance state. Inheriting from Check.CommonCheck lets
    ''' chkDefineItem and setErrorItem be called without qualification.
    ''' </summary>
    Public Class Fax : Inherits Check.CommonCheck

        ''' <summary>
        ''' 入力チェック処理
        ''' </summary>
        ''' <param name="objCheckObject">チェック対象オブジェクト</param>
        ''' <param name="objDefObject">定義クラス</param>
        ''' <returns>True:正常 False:不正</returns>
        Public Shared Function Valids(ByVal objCheckObject As CPermanentFax, ByVal objDefObject As Objects.DevicePermanentSetting.CFax) As Boolean
            'エラー内容一覧初期化
            Validater.ErrorLists.Clear()

            ' The checks run group by group in a fixed order and none of them returns early, so
            ' one call can record many failures at once. Inside this With block the leading dot
            ' refers only to the checked object, which is why every definition value is spelled
            ' out in full from objDefObject.
            With objCheckObject
                '二重定義チェック
                With .FaxID
                    ' Every check below follows one pattern. The value under test is the first
                    ' argument to chkDefineItem and the definition's matching member is the
                    ' second. Only a False result leads to setErrorItem with the code for that
                    ' field.
                    If (Not chkDefineItem(.ID, objDefObject.FaxID.ID)) Then
                        setErrorItem(Constant.Fixed.FAX.FaxID_ID)
                    End If
                End With
                With .FaxSender
                    If (Not chkDefineItem(.DefaultVal, objDefObject.FaxSender.DefaultVal)) Then
                        ' The sender's default value is reported with the FaxID_Name code. The
                        ' sender-list fields in the loop below use that same code, so seeing this
                        ' code alone does not tell which of these fields failed.
                        setErrorItem(Constant.Fixed.FAX.FaxID_Name)
                    End If
                    ' An empty FaxSenderInfoList makes this loop run zero times, which leaves
                    ' DefaultVal as the only sender check. Every entry is compared with the single
                    ' FaxSenderInfo of the definition rather than with a per-index definition. For
                    ' example, with three entries, setErrorItem can be reached up to nine times
                    ' here (three fields times three entries), all with the same code.
                    For i As Integer = 0 To .FaxSenderInfoList.Count - 1 Step 1
                        If (Not chkDefineItem(.FaxSenderInfoList.Item(i).Index, objDefObject.FaxSender.FaxSenderInfoList.FaxSenderInfo.Index)) Then
                            setErrorItem(Constant.Fixed.FAX.FaxID_Name)
                        End If
                        If (Not chkDefineItem(.FaxSenderInfoList.Item(i).Entry, objDefObject.FaxSender.FaxSenderInfoList.FaxSenderInfo.Entry)) Then
                            setErrorItem(Constant.Fixed.FAX.FaxID_Name)
                        End If
                        If (Not chkDefineItem(.FaxSenderInfoList.Item(i).Name, objDefObject.FaxSender.FaxSenderInfoList.FaxSenderInfo.Name)) Then
                            setErrorItem(Constant.Fixed.FAX.FaxID_Name)
                        End If
                    Next
                End With
                ' From this group on, most fields map to an error code of their own, so the
                ' reported code identifies the field that failed.
                With .Information
                    If (Not chkDefineItem(.Tti, objDefObject.Information.Tti)) Then
                        setErrorItem(Constant.Fixed.FAX.Information_Tti)
                    End If
                    If (Not chkDefineItem(.Rti, objDefObject.Information.Rti)) Then
                        setErrorItem(Constant.Fixed.FAX.Information_Rti)
                    End If
                    If (Not chkDefineItem(.PrintReceiversName, objDefObject.Information.PrintReceiversName)) Then
                        setErrorItem(Constant.Fixed.FAX.Information_PrintReceiversName)
                    End If
                End With
                ' The circuit parameters are checked one field at a time, and each check is
                ' independent of the others. A failure in DialType, for instance, does not prevent
                ' the redial and receive checks that follow.
                With .CircuitParameter
                    If (Not chkDefineItem(.DialType, objDefObject.CircuitParameter.DialType)) Then
                        setErrorItem(Constant.Fixed.FAX.CircuitParameter_DialType)
                    End If
                    If (Not chkDefineItem(.ReceiveType, objDefObject.CircuitParameter.ReceiveType)) Then
                        setErrorItem(Constant.Fixed.FAX.CircuitParameter_ReceiveType)
                    End If
                    If (Not chkDefineItem(.NumberOfReceive, objDefObject.CircuitParameter.NumberOfReceive)) Then
                        setErrorItem(Constant.Fixed.FAX.CircuitParameter_NumberOfReceive)
                    End If
                    If (Not chkDefineItem(.NumberOfReDial, objDefObject.CircuitParameter.NumberOfReDial)) Then
                        setErrorItem(Constant.Fixed.FAX.CircuitParameter_NumberOfReDial)
                    End If
                    If (Not chkDefineItem(.IntervalOfReDial, objDefObject.CircuitParameter.IntervalOfReDial)) Then
                        setErrorItem(Constant.Fixed.FAX.CircuitParameter_IntervalOfReDial)
                    End If
                    If (Not chkDefineItem(.AutoCircuitChange, objDefObject.CircuitParameter.AutoCircuitChange)) Then
                        setErrorItem(Constant.Fixed.FAX.CircuitParameter_AutoCircuitChange)
                    End If
                    ' The nested With switches the implicit target to the outer-telephone settings
                    ' of the checked object. The definition side is still reached through the full
                    ' objDefObject path.
                    With .OuterTelephone
                        If (Not chkDefineItem(.Sound, objDefObject.CircuitParameter.OuterTelephone.Sound)) Then
                            setErrorItem(Constant.Fixed.FAX.CircuitParameter_OuterTelephone_Sound)
                        End If
                        If (Not chkDefineItem(.CallTime, objDefObject.CircuitParameter.OuterTelephone.CallTime)) Then
                            setErrorItem(Constant.Fixed.FAX.CircuitParameter_OuterTelephone_CallTime)
                        End If
                    End With

                    ' Once the nested block has ended, the implicit target is the circuit
                    ' parameters again, so AnsweringDevice belongs to that group and not to
                    ' OuterTelephone.
                    If (Not chkDefineItem(.AnsweringDevice, objDefObject.CircuitParameter.AnsweringDevice)) Then
                        setErrorItem(Constant.Fixed.FAX.CircuitParameter_AnsweringDevice)
                    End If
                    ' CircuitMonitorSound is a second subgroup of the circuit parameters, with
                    ' separate codes for Enable and Volume.
                    With .CircuitMonitorSound
                        If (Not chkDefineItem(.Enable, objDefObject.CircuitParameter.CircuitMonitorSound.Enable)) Then
                            setErrorItem(Constant.Fixed.FAX.CircuitParameter_CircuitMonitorSound_Enable)
                        End If
                        If (Not chkDefineItem(.Volume, objDefObject.CircuitParameter.CircuitMonitorSound.Volume)) Then
                            setErrorItem(Constant.Fixed.FAX.CircuitParameter_CircuitMonitorSound_Volume)
                        End If
                    End With
                End With
                ' SendReceiveMode holds the largest run of checks in this method, interleaved with
                ' the two nested subgroups PaperSelect and BoxError.
                With .SendReceiveMode
                    If (Not chkDefineItem(.SendMode, objDefObject.SendReceiveMode.SendMode)) Then
                        setErrorItem(Constant.Fixed.FAX.SendReceiveMode_SendMode)
                    End If
                    If (Not chkDefineItem(.ReceiveMode, objDefObject.SendReceiveMode.ReceiveMode)) Then
                        setErrorItem(Constant.Fixed.FAX.SendReceiveMode_ReceiveMode)
                    End If
                    If (Not chkDefineItem(.OutputTray, objDefObject.SendReceiveMode.OutputTray)) Then
                        setErrorItem(Constant.Fixed.FAX.SendReceiveMode_OutputTray)
                    End If
                    If (Not chkDefineItem(.PowerSave, objDefObject.SendReceiveMode.PowerSave)) Then
                        setErrorItem(Constant.Fixed.FAX.SendReceiveMode_PowerSave)
                    End If
                    If (Not chkDefineItem(.InchPaper, objDefObject.SendReceiveMode.InchPaper)) Then
                        setErrorItem(Constant.Fixed.FAX.SendReceiveMode_InchPaper)
                    End If
                    With .PaperSelect
                        ' Here the names on the two sides differ: the checked side uses Type and
                        ' the definition side uses TypeInfo. The error code follows the
                        ' checked-side name.
                        If (Not chkDefineItem(.Type, objDefObject.SendReceiveMode.PaperSelect.TypeInfo)) Then
                            setErrorItem(Constant.Fixed.FAX.SendReceiveMode_PaperSelect_Type)
                        End If
                        If (Not chkDefineItem(.SizeCode, objDefObject.SendReceiveMode.PaperSelect.SizeCode)) Then
                            setErrorItem(Constant.Fixed.FAX.SendReceiveMode_PaperSelect_SizeCode)
                        End If
                    End With
                    ' After PaperSelect closes, the implicit target is SendReceiveMode again, so
                    ' the checks from here on read SendReceiveMode members.
                    If (Not chkDefineItem(.MinimumMagnification, objDefObject.SendReceiveMode.MinimumMagnification)) Then
                        setErrorItem(Constant.Fixed.FAX.SendReceiveMode_MinimumMagnification)
                    End If
                    If (Not chkDefineItem(.PageSplit, objDefObject.SendReceiveMode.PageSplit)) Then
                        setErrorItem(Constant.Fixed.FAX.SendReceiveMode_PageSplit)
                    End If
                    If (Not chkDefineItem(.FeedTray, objDefObject.SendReceiveMode.FeedTray)) Then
                        setErrorItem(Constant.Fixed.FAX.SendReceiveMode_FeedTray)
                    End If
                    If (Not chkDefineItem(.DeleteAfterPolling, objDefObject.SendReceiveMode.DeleteAfterPolling)) Then
                        setErrorItem(Constant.Fixed.FAX.SendReceiveMode_DeleteAfterPolling)
                    End If
                    If (Not chkDefineItem(.Copies, objDefObject.SendReceiveMode.Copies)) Then
                        setErrorItem(Constant.Fixed.FAX.SendReceiveMode_Copies)
                    End If
                    If (Not chkDefineItem(.Refuse, objDefObject.SendReceiveMode.Refuse)) Then
                        setErrorItem(Constant.Fixed.FAX.SendReceiveMode_Refuse)
                    End If
                    If (Not chkDefineItem(.DuplexPrint, objDefObject.SendReceiveMode.DuplexPrint)) Then
                        setErrorItem(Constant.Fixed.FAX.SendReceiveMode_DuplexPrint)
                    End If
                    ' BoxError is nested inside SendReceiveMode. After its block ends, the two
                    ' checks that follow apply to SendReceiveMode itself again.
                    With .BoxError
                        If (Not chkDefineItem(.Over4Digit, objDefObject.SendReceiveMode.BoxError.Over4Digit)) Then
                            setErrorItem(Constant.Fixed.FAX.SendReceiveMode_BoxError_Over4Digit)
                        End If
                        If (Not chkDefineItem(.UnregisteredBox, objDefObject.SendReceiveMode.BoxError.UnregisteredBox)) Then
                            setErrorItem(Constant.Fixed.FAX.SendReceiveMode_BoxError_UnregisteredBox)
                        End If
                    End With
                    If (Not chkDefineItem(.AddressCheckDisplay, objDefObject.SendReceiveMode.AddressCheckDisplay)) Then
                        setErrorItem(Constant.Fixed.FAX.SendReceiveMode_AddressCheckDisplay)
                    End If
                    If (Not chkDefineItem(.ProhibitMultiSend, objDefObject.SendReceiveMode.ProhibitMultiSend)) Then
                        setErrorItem(Constant.Fixed.FAX.SendReceiveMode_ProhibitMultiSend)
                    End If
                End With
                ' The PBX group checks both the enable flag and the outside-line access code, each
                ' reported under its own code.
                With .Pbx
                    If (Not chkDefineItem(.Enable, objDefObject.Pbx.Enable)) Then
                        setErrorItem(Constant.Fixed.FAX.Pbx_Enable)
                    End If
                    If (Not chkDefineItem(.OutlineAccessCode, objDefObject.Pbx.OutlineAccessCode)) Then
                        setErrorItem(Constant.Fixed.FAX.Pbx_OutlineAccessCode)
                    End If
                End With
                ' Each of the eleven report members is compared separately against the
                ' definition's Report group, and each uses a Report_ code of its own.
                With .Report
                    If (Not chkDefineItem(.CommunicationList, objDefObject.Report.CommunicationList)) Then
                        setErrorItem(Constant.Fixed.FAX.Report_CommunicationList)
                    End If
                    If (Not chkDefineItem(.Result, objDefObject.Report.Result)) Then
                        setErrorItem(Constant.Fixed.FAX.Report_Result)
                    End If
                    If (Not chkDefineItem(.Sequential, objDefObject.Report.Sequential)) Then
                        setErrorItem(Constant.Fixed.FAX.Report_Sequential)
                    End If
                    If (Not chkDefineItem(.TimerReserve, objDefObject.Report.TimerReserve)) Then
                        setErrorItem(Constant.Fixed.FAX.Report_TimerReserve)
                    End If
                    If (Not chkDefineItem(.Confidential, objDefObject.Report.Confidential)) Then
                        setErrorItem(Constant.Fixed.FAX.Report_Confidential)
                    End If
                    If (Not chkDefineItem(.Board, objDefObject.Report.Board)) Then
                        setErrorItem(Constant.Fixed.FAX.Report_Board)
                    End If
                    If (Not chkDefineItem(.RelayResult, objDefObject.Report.RelayResult)) Then
                        setErrorItem(Constant.Fixed.FAX.Report_RelayResult)
                    End If
                    If (Not chkDefineItem(.RelayAccept, objDefObject.Report.RelayAccept)) Then
                        setErrorItem(Constant.Fixed.FAX.Report_RelayAccept)
                    End If
                    If (Not chkDefineItem(.PcFaxError, objDefObject.Report.PcFaxError)) Then
                        setErrorItem(Constant.Fixed.FAX.Report_PcFaxError)
                    End If
                    If (Not chkDefineItem(.Broadcast, objDefObject.Report.Broadcast)) Then
                        setErrorItem(Constant.Fixed.FAX.Report_Broadcast)
                    End If
                    If (Not chkDefineItem(.ShowSendResult, objDefObject.Report.ShowSendResult)) Then
                        setErrorItem(Constant.Fixed.FAX.Report_ShowSendResult)
                    End If
                End With
                ' The checked group is FunctionInfo, but its error codes carry the Function_
                ' prefix rather than the member name.
                With .FunctionInfo
                    If (Not chkDefineItem(.FCode, objDefObject.FunctionInfo.FCode)) Then
                        setErrorItem(Constant.Fixed.FAX.Function_FCode)
                    End If
                    If (Not chkDefineItem(.NumberDisplay, objDefObject.FunctionInfo.NumberDisplay)) Then
                        setErrorItem(Constant.Fixed.FAX.Function_NumberDisplay)
                    End If
                    If (Not chkDefineItem(.NameDisplay, objDefObject.FunctionInfo.NameDisplay)) Then
                        setErrorItem(Constant.Fixed.FAX.Function_NameDisplay)
                    End If
                    If (Not chkDefineItem(.Bind, objDefObject.FunctionInfo.Bind)) Then
                        setErrorItem(Constant.Fixed.FAX.Function_Bind)
                    End If
                End With
                With .Forwarding
                    If (Not chkDefineItem(.LineType, objDefObject.Forwarding.LineType)) Then
                        setErrorItem(Constant.Fixed.FAX.Forwarding_LineType)
                    End If
                    ' The checked ToInfo member is reported under Forwarding_To, so the code name
                    ' does not repeat the member name exactly.
                    If (Not chkDefineItem(.ToInfo, objDefObject.Forwarding.ToInfo)) Then
                        setErrorItem(Constant.Fixed.FAX.Forwarding_To)
                    End If
                    If (Not chkDefineItem(.Condition, objDefObject.Forwarding.Condition)) Then
                        setErrorItem(Constant.Fixed.FAX.Forwarding_Condition)
                    End If
                End With
                ' The four DialIn members each have their own code, so a failure in FaxNo, TelNo
                ' or PcFaxNo is reported separately from the enable flag.
                With .DialIn
                    If (Not chkDefineItem(.Enable, objDefObject.DialIn.Enable)) Then
                        setErrorItem(Constant.Fixed.FAX.DialIn_Enable)
                    End If
                    If (Not chkDefineItem(.FaxNo, objDefObject.DialIn.FaxNo)) Then
                        setErrorItem(Constant.Fixed.FAX.DialIn_FaxNo)
                    End If
                    If (Not chkDefineItem(.TelNo, objDefObject.DialIn.TelNo)) Then
                        setErrorItem(Constant.Fixed.FAX.DialIn_TelNo)
                    End If
                    If (Not chkDefineItem(.PcFaxNo, objDefObject.DialIn.PcFaxNo)) Then
                        setErrorItem(Constant.Fixed.FAX.DialIn_PcFaxNo)
                    End If
                End With
                With .RemoteOn
                    If (Not chkDefineItem(.Enable, objDefObject.RemoteOn.Enable)) Then
                        setErrorItem(Constant.Fixed.FAX.RemoteOn_Enable)
                    End If
                    If (Not chkDefineItem(.No, objDefObject.RemoteOn.No)) Then
                        setErrorItem(Constant.Fixed.FAX.RemoteOn_No)
                    End If
                End With
                ' MemoryReceive contributes only the ReceiveOn check.
                With .MemoryReceive
                    If (Not chkDefineItem(.ReceiveOn, objDefObject.MemoryReceive.ReceiveOn)) Then
                        setErrorItem(Constant.Fixed.FAX.MemoryReceive_ReceiveOn)
                    End If
                End With
                ' Resend pairs the enable flag with KeepTime, and each is reported under its own
                ' code.
                With .Resend
                    If (Not chkDefineItem(.Enable, objDefObject.Resend.Enable)) Then
                        setErrorItem(Constant.Fixed.FAX.Resend_Enable)
                    End If
                    If (Not chkDefineItem(.KeepTime, objDefObject.Resend.KeepTime)) Then
                        setErrorItem(Constant.Fixed.FAX.Resend_KeepTime)
                    End If
                End With
                ' The close-receive password goes through the same chkDefineItem comparison as
                ' every other field, with no special handling in this method.
                With .CloseReceive
                    If (Not chkDefineItem(.CloseOn, objDefObject.CloseReceive.CloseOn)) Then
                        setErrorItem(Constant.Fixed.FAX.CloseReceive_CloseOn)
                    End If
                    If (Not chkDefineItem(.Password, objDefObject.CloseReceive.Password)) Then
                        setErrorItem(Constant.Fixed.FAX.CloseReceive_Password)
                    End If
                End With
                ' MultiLinesSetting contains three nested groups and one direct member. Only some
                ' of the fields checked in the top-level circuit and function groups are checked
                ' here. For example, DialType and NumberOfReceive are checked, but ReceiveType and
                ' Volume are not.
                With .MultiLinesSetting
                    With .CircuitParameter
                        If (Not chkDefineItem(.DialType, objDefObject.MultiLinesSetting.CircuitParameter.DialType)) Then
                            setErrorItem(Constant.Fixed.FAX.MultiLinesSetting_CircuitParameter_DialType)
                        End If
                        If (Not chkDefineItem(.NumberOfReceive, objDefObject.MultiLinesSetting.CircuitParameter.NumberOfReceive)) Then
                            setErrorItem(Constant.Fixed.FAX.MultiLinesSetting_CircuitParameter_NumberOfReceive)
                        End If
                        With .CircuitMonitorSound
                            If (Not chkDefineItem(.Enable, objDefObject.MultiLinesSetting.CircuitParameter.CircuitMonitorSound.Enable)) Then
                                setErrorItem(Constant.Fixed.FAX.MultiLinesSetting_CircuitParameter_CircuitMonitorSound_Enable)
                            End If
                        End With
                    End With
                    ' The checked group is MultiLinesFunction, while the definition side is
                    ' MultiLinesSetting.FunctionInfo. The two are paired by their place in this
                    ' code, not by matching names.
                    With .MultiLinesFunction
                        If (Not chkDefineItem(.PcFaxSetting, objDefObject.MultiLinesSetting.FunctionInfo.PcFaxSetting)) Then
                            setErrorItem(Constant.Fixed.FAX.MultiLinesSetting_Function_PcFaxSetting)
                        End If
                        If (Not chkDefineItem(.NumberDisplay, objDefObject.MultiLinesSetting.FunctionInfo.NumberDisplay)) Then
                            setErrorItem(Constant.Fixed.FAX.MultiLinesSetting_Function_NumberDisplay)
                        End If
                        If (Not chkDefineItem(.NameDisplay, objDefObject.MultiLinesSetting.FunctionInfo.NameDisplay)) Then
                            setErrorItem(Constant.Fixed.FAX.MultiLinesSetting_Function_NameDisplay)
                        End If
                    End With
                    With .LineSetting
                        If (Not chkDefineItem(.Line2Setting, objDefObject.MultiLinesSetting.LineSetting.Line2Setting)) Then
                            setErrorItem(Constant.Fixed.FAX.MultiLinesSetting_LineSetting_Line2Setting)
                        End If
                    End With
                    ' MultiLinesFaxID is checked on MultiLinesSetting itself, after its three
                    ' nested groups have closed.
                    If (Not chkDefineItem(.MultiLinesFaxID, objDefObject.MultiLinesSetting.MultiLinesFaxID)) Then
                        setErrorItem(Constant.Fixed.FAX.MultiLinesSetting_MultiLinesFaxID)
                    End If
                End With
            End With
            ' The result comes from the shared list, not from a local flag. A call in which no
            ' check recorded anything leaves the count at 0 and returns True; one recorded entry
            ' gives a count of 1 and returns False. The recorded entries remain in
            ' Validater.ErrorLists until the next Clear, so a caller can read them after this
            ' method returns.
            If (0 < Validater.ErrorLists.Count) Then
                Return False
            End If
            Return True

        End Function

        ''' <summary>
        ''' 入力チェック処理
        ''' </summary>
        ''' <param name="objCheckObject">チェック対象オブジェクト</param>
        ''' <param name="objDefObject">定義クラス</param>
        ''' <returns>True:正常 False:不正</returns>
        Public Shared Function Valids(ByVal objCheckObject As Parameter.CFaxSenderInfo, ByVal objDefObject As Objects.DevicePermanentSetting.Parameter.Fax.CFaxSenderInfo) As Boolean
            'エラー内容一覧初期化
            Validater.ErrorLists.Clear()

            ' This overload checks a single sender entry against one sender-entry definition. It
            ' uses the same three fields and the same FaxID_Name code as the loop in the first
            ' overload. Because it also clears Validater.ErrorLists, calling it after the first
            ' overload discards whatever that overload recorded.
            With objCheckObject
                '二重定義チェック
                If (Not chkDefineItem(.Index, objDefObject.Index)) Then
                    ' Index, Entry and Name all report FaxID_Name. One call can therefore reach
                    ' setErrorItem up to three times, always with the same code.
                    setErrorItem(Constant.Fixed.FAX.FaxID_Name)
                End If
                If (Not chkDefineItem(.Entry, objDefObject.Entry)) Then
                    setErrorItem(Constant.Fixed.FAX.FaxID_Name)
                End If
                If (Not chkDefineItem(.Name, objDefObject.Name)) Then
                    setErrorItem(Constant.Fixed.FAX.FaxID_Name)
                End If
            End With
            ' As in the first overload, an empty error list yields True and any recorded entry
            ' yields False. The details stay in Validater.ErrorLists for the caller to read.
            If (0 < Validater.ErrorLists.Count) Then
                Return False
            End If
            Return True

        End Function
    End Class
End Namespace
