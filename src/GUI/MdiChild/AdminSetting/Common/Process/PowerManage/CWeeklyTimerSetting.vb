Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library

Namespace GUI.MdiChild.AdminSetting.Common.Process.PowerManage
    '''<summary>
    ''' ウィークリータイマー設定部品へのインターフェースクラス
    '''</summary>
    Public Class CWeeklyTimerSetting

#Region "プライベートメソッド"

        '''<summary>
        '''引数の型変換メソッド
        '''</summary>
        Private Shared Function GetControlType(ByVal objControl As Windows.Forms.Control) As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.PowerManage.MfpWeeklyTimerSetting
            ' Same cast as the sleep panel, here to MfpWeeklyTimerSetting; a control of another
            ' type raises InvalidCastException. Every public method except the two time text
            ' helpers goes through it, and GetDefaultData does so only for the cases that format
            ' through a control.
            Return DirectCast(objControl, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.PowerManage.MfpWeeklyTimerSetting)
        End Function

#End Region

#Region "パブリックメソッド"

        '''<summary>
        '''表示データの取得
        '''</summary>
        Public Shared Function GetDisplayData(ByVal objControl As Windows.Forms.Control, _
                                              ByVal enmType As CConst.TypeAdminSetting) As String
            ' The eleven items are the enable switch, one control per weekday, lunch time,
            ' overtime and the overtime password. An item outside this list leaves the result
            ' empty.
            Dim strDisplayData As String = ""
            Dim CtlMfp As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.PowerManage.MfpWeeklyTimerSetting = GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlWeeklyTimerEnable
                    ' GetValue is read here, while GetDisplayValue reads GetText from the same
                    ' controls. Adding an item therefore means adding a case here and in
                    ' GetDisplayValue, GetControl, VisibleTargetPanel and GetDefaultData.
                    strDisplayData = CtlMfp.ctlWeeklyTimerEnable.GetValue
                Case CConst.TypeAdminSetting.ctlWeeklyTimerMon
                    strDisplayData = CtlMfp.ctlWeeklyTimerMon.GetValue
                Case CConst.TypeAdminSetting.ctlWeeklyTimerTue
                    strDisplayData = CtlMfp.ctlWeeklyTimerTue.GetValue
                Case CConst.TypeAdminSetting.ctlWeeklyTimerWed
                    strDisplayData = CtlMfp.ctlWeeklyTimerWed.GetValue
                Case CConst.TypeAdminSetting.ctlWeeklyTimerThu
                    strDisplayData = CtlMfp.ctlWeeklyTimerThu.GetValue
                Case CConst.TypeAdminSetting.ctlWeeklyTimerFri
                    strDisplayData = CtlMfp.ctlWeeklyTimerFri.GetValue
                Case CConst.TypeAdminSetting.ctlWeeklyTimerSat
                    strDisplayData = CtlMfp.ctlWeeklyTimerSat.GetValue
                Case CConst.TypeAdminSetting.ctlWeeklyTimerSun
                    strDisplayData = CtlMfp.ctlWeeklyTimerSun.GetValue
                Case CConst.TypeAdminSetting.ctlWeeklyTimerLunchTimeOff
                    strDisplayData = CtlMfp.ctlWeeklyTimerLunchTimeOff.GetValue
                Case CConst.TypeAdminSetting.ctlWeeklyTimerOverTime
                    strDisplayData = CtlMfp.ctlWeeklyTimerOverTime.GetValue
                Case CConst.TypeAdminSetting.ctlWeeklyTimerOverTimePassword
                    strDisplayData = CtlMfp.ctlWeeklyTimerOverTimePassword.GetValue
            End Select
            CtlMfp = Nothing

            Return strDisplayData
        End Function

        '''<summary>
        '''表示データの取得
        '''</summary>
        Public Shared Function GetDisplayValue(ByVal objControl As Windows.Forms.Control, _
                                               ByVal enmType As CConst.TypeAdminSetting) As String
            ' Mirror of GetDisplayData that returns GetText, with the same cases in the same
            ' order.
            Dim strDisplayData As String = ""
            Dim CtlMfp As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.PowerManage.MfpWeeklyTimerSetting = GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlWeeklyTimerEnable
                    strDisplayData = CtlMfp.ctlWeeklyTimerEnable.GetText
                Case CConst.TypeAdminSetting.ctlWeeklyTimerMon
                    strDisplayData = CtlMfp.ctlWeeklyTimerMon.GetText
                Case CConst.TypeAdminSetting.ctlWeeklyTimerTue
                    strDisplayData = CtlMfp.ctlWeeklyTimerTue.GetText
                Case CConst.TypeAdminSetting.ctlWeeklyTimerWed
                    strDisplayData = CtlMfp.ctlWeeklyTimerWed.GetText
                Case CConst.TypeAdminSetting.ctlWeeklyTimerThu
                    strDisplayData = CtlMfp.ctlWeeklyTimerThu.GetText
                Case CConst.TypeAdminSetting.ctlWeeklyTimerFri
                    strDisplayData = CtlMfp.ctlWeeklyTimerFri.GetText
                Case CConst.TypeAdminSetting.ctlWeeklyTimerSat
                    strDisplayData = CtlMfp.ctlWeeklyTimerSat.GetText
                Case CConst.TypeAdminSetting.ctlWeeklyTimerSun
                    strDisplayData = CtlMfp.ctlWeeklyTimerSun.GetText
                Case CConst.TypeAdminSetting.ctlWeeklyTimerLunchTimeOff
                    strDisplayData = CtlMfp.ctlWeeklyTimerLunchTimeOff.GetText
                Case CConst.TypeAdminSetting.ctlWeeklyTimerOverTime
                    strDisplayData = CtlMfp.ctlWeeklyTimerOverTime.GetText
                Case CConst.TypeAdminSetting.ctlWeeklyTimerOverTimePassword
                    strDisplayData = CtlMfp.ctlWeeklyTimerOverTimePassword.GetText
            End Select
            CtlMfp = Nothing

            Return strDisplayData
        End Function

        '''<summary>
        '''部品取得
        '''</summary>
        Public Shared Function GetControl(ByVal objControl As Windows.Forms.Control, _
                                          ByVal enmType As CConst.TypeAdminSetting) As Windows.Forms.Control
            ' A matching case returns from inside the Select, so the reset and the final Return
            ' Nothing are reached only for items that are not on this panel.
            Dim CtlMfp As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.PowerManage.MfpWeeklyTimerSetting = GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlWeeklyTimerEnable
                    Return CtlMfp.ctlWeeklyTimerEnable
                Case CConst.TypeAdminSetting.ctlWeeklyTimerMon
                    Return CtlMfp.ctlWeeklyTimerMon
                Case CConst.TypeAdminSetting.ctlWeeklyTimerTue
                    Return CtlMfp.ctlWeeklyTimerTue
                Case CConst.TypeAdminSetting.ctlWeeklyTimerWed
                    Return CtlMfp.ctlWeeklyTimerWed
                Case CConst.TypeAdminSetting.ctlWeeklyTimerThu
                    Return CtlMfp.ctlWeeklyTimerThu
                Case CConst.TypeAdminSetting.ctlWeeklyTimerFri
                    Return CtlMfp.ctlWeeklyTimerFri
                Case CConst.TypeAdminSetting.ctlWeeklyTimerSat
                    Return CtlMfp.ctlWeeklyTimerSat
                Case CConst.TypeAdminSetting.ctlWeeklyTimerSun
                    Return CtlMfp.ctlWeeklyTimerSun
                Case CConst.TypeAdminSetting.ctlWeeklyTimerLunchTimeOff
                    Return CtlMfp.ctlWeeklyTimerLunchTimeOff
                Case CConst.TypeAdminSetting.ctlWeeklyTimerOverTime
                    Return CtlMfp.ctlWeeklyTimerOverTime
                Case CConst.TypeAdminSetting.ctlWeeklyTimerOverTimePassword
                    Return CtlMfp.ctlWeeklyTimerOverTimePassword
            End Select
            CtlMfp = Nothing

            ' Callers must treat Nothing as meaning the item is not on the weekly timer panel.
            Return Nothing
        End Function

        '''<summary>
        '''デフォルトで表示される文字を設定する
        '''</summary>
        Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As DataObjectV511s.Device.CDeviceAdminSetting, _
                                              ByVal enmType As CConst.TypeAdminSetting, _
                                              ByVal objControl As Windows.Forms.Control) As String
            ' Defaults come from the original settings object. For items with an enable flag plus
            ' a value, the matching control's CreateValueList merges the two, so the string has
            ' the same form the control builds. The plain on/off items use ToString directly.
            Dim strDefaultData As String = ""
            With objOriginalDeviceAdminSetting.PermanentSetting.WeeklyTimer
                Select Case enmType
                    Case CConst.TypeAdminSetting.ctlWeeklyTimerEnable
                        ' The enable switch has no paired value, so its default is just the flag's
                        ' ToString, not a CreateValueList result.
                        strDefaultData = .IsEnable.ToString
                    Case CConst.TypeAdminSetting.ctlWeeklyTimerMon
                        ' Weekdays map onto WeeklyTimerSettingList by index with Sunday first:
                        ' Monday reads element 1, Tuesday 2, and so on through Saturday 6.
                        ' Changing either the list order or these indexes would show one day's
                        ' times under another day.
                        strDefaultData = GetControlType(objControl).ctlWeeklyTimerMon.CreateValueList(.WeeklyTimerSettingList(1).IsEnable, GetTimeText(.WeeklyTimerSettingList(1).OnTime, .WeeklyTimerSettingList(1).OffTime))
                    Case CConst.TypeAdminSetting.ctlWeeklyTimerTue
                        strDefaultData = GetControlType(objControl).ctlWeeklyTimerTue.CreateValueList(.WeeklyTimerSettingList(2).IsEnable, GetTimeText(.WeeklyTimerSettingList(2).OnTime, .WeeklyTimerSettingList(2).OffTime))
                    Case CConst.TypeAdminSetting.ctlWeeklyTimerWed
                        strDefaultData = GetControlType(objControl).ctlWeeklyTimerWed.CreateValueList(.WeeklyTimerSettingList(3).IsEnable, GetTimeText(.WeeklyTimerSettingList(3).OnTime, .WeeklyTimerSettingList(3).OffTime))
                    Case CConst.TypeAdminSetting.ctlWeeklyTimerThu
                        strDefaultData = GetControlType(objControl).ctlWeeklyTimerThu.CreateValueList(.WeeklyTimerSettingList(4).IsEnable, GetTimeText(.WeeklyTimerSettingList(4).OnTime, .WeeklyTimerSettingList(4).OffTime))
                    Case CConst.TypeAdminSetting.ctlWeeklyTimerFri
                        strDefaultData = GetControlType(objControl).ctlWeeklyTimerFri.CreateValueList(.WeeklyTimerSettingList(5).IsEnable, GetTimeText(.WeeklyTimerSettingList(5).OnTime, .WeeklyTimerSettingList(5).OffTime))
                    Case CConst.TypeAdminSetting.ctlWeeklyTimerSat
                        strDefaultData = GetControlType(objControl).ctlWeeklyTimerSat.CreateValueList(.WeeklyTimerSettingList(6).IsEnable, GetTimeText(.WeeklyTimerSettingList(6).OnTime, .WeeklyTimerSettingList(6).OffTime))
                    Case CConst.TypeAdminSetting.ctlWeeklyTimerSun
                        ' Sunday is the only day taken from element 0, which keeps the list's
                        ' Sunday-first order.
                        strDefaultData = GetControlType(objControl).ctlWeeklyTimerSun.CreateValueList(.WeeklyTimerSettingList(0).IsEnable, GetTimeText(.WeeklyTimerSettingList(0).OnTime, .WeeklyTimerSettingList(0).OffTime))
                    Case CConst.TypeAdminSetting.ctlWeeklyTimerLunchTimeOff
                        ' Lunch time uses the same on/off time text as the weekdays, but reads it
                        ' from LunchTime instead of the list.
                        strDefaultData = GetControlType(objControl).ctlWeeklyTimerLunchTimeOff.CreateValueList(.LunchTime.IsEnable, GetTimeText(.LunchTime.OnTime, .LunchTime.OffTime))
                    Case CConst.TypeAdminSetting.ctlWeeklyTimerOverTime
                        ' Overtime reads only its IsEnable flag. The overtime password and its own
                        ' flag are handled as a separate item below.
                        strDefaultData = .OverTime.IsEnable.ToString
                    Case CConst.TypeAdminSetting.ctlWeeklyTimerOverTimePassword
                        ' The password item pairs IsPasswordEnable with the stored Password rather
                        ' than with a time range.
                        strDefaultData = GetControlType(objControl).ctlWeeklyTimerOverTimePassword.CreateValueList(.OverTime.IsPasswordEnable, .OverTime.Password)
                End Select
            End With
            Return strDefaultData
        End Function

        '''<summary>
        ''' 指定した項目の表示制御を行う
        '''</summary>
        Public Shared Sub VisibleTargetPanel(ByVal objControl As Windows.Forms.Control, _
                                             ByVal enmType As CConst.TypeAdminSetting)
            ' As on the sleep panel, this only turns the requested item on; it never hides any
            ' control.
            Dim objParts As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.PowerManage.MfpWeeklyTimerSetting = GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlWeeklyTimerEnable
                    objParts.ctlWeeklyTimerEnable.Visible = True
                Case CConst.TypeAdminSetting.ctlWeeklyTimerMon
                    objParts.ctlWeeklyTimerMon.Visible = True
                Case CConst.TypeAdminSetting.ctlWeeklyTimerTue
                    objParts.ctlWeeklyTimerTue.Visible = True
                Case CConst.TypeAdminSetting.ctlWeeklyTimerWed
                    objParts.ctlWeeklyTimerWed.Visible = True
                Case CConst.TypeAdminSetting.ctlWeeklyTimerThu
                    objParts.ctlWeeklyTimerThu.Visible = True
                Case CConst.TypeAdminSetting.ctlWeeklyTimerFri
                    objParts.ctlWeeklyTimerFri.Visible = True
                Case CConst.TypeAdminSetting.ctlWeeklyTimerSat
                    objParts.ctlWeeklyTimerSat.Visible = True
                Case CConst.TypeAdminSetting.ctlWeeklyTimerSun
                    objParts.ctlWeeklyTimerSun.Visible = True
                Case CConst.TypeAdminSetting.ctlWeeklyTimerLunchTimeOff
                    objParts.ctlWeeklyTimerLunchTimeOff.Visible = True
                Case CConst.TypeAdminSetting.ctlWeeklyTimerOverTime
                    objParts.ctlWeeklyTimerOverTime.Visible = True
                Case CConst.TypeAdminSetting.ctlWeeklyTimerOverTimePassword
                    objParts.ctlWeeklyTimerOverTimePassword.Visible = True
            End Select
            objParts = Nothing
        End Sub

        '''<summary>
        ''' GUIからオブジェクトへの展開
        '''</summary>
        Public Shared Sub GUIToObject(ByVal objControl As Windows.Forms.Control, _
                                      ByRef objDeviceAdminSetting As DataObjectV511s.Device.CDeviceAdminSetting)
            ' The panel's GUIToObject does the whole copy from the controls into
            ' objDeviceAdminSetting.
            GetControlType(objControl).GUIToObject(objDeviceAdminSetting)
        End Sub

        '''<summary>
        '''コントロールの初期化処理
        '''</summary>
        Public Shared Sub InitControl(ByVal objControl As Windows.Forms.Control, _
                                      ByVal objParameterInfo As CParameterInfo)
            ' Every control shares the panel's ToolTip1 and objParameterInfo, and is set to show
            ' its value on the spread. The on/off messages come from objParameterInfo.
            With GetControlType(objControl)
                ' The enable switch, like the overtime switch below, uses the shorter overload
                ' that takes only on/off messages, matching GetDefaultData, which treats both as
                ' bare flags.
                .ctlWeeklyTimerEnable.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, .ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
                ' Weekday and lunch time controls are Normal text inputs. GetDefineItem has no
                ' case for them, so they receive Nothing as their definition item. Each takes its
                ' column name from the matching ColumnName_ resource key.
                .ctlWeeklyTimerMon.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlWeeklyTimerMon), PsaInputText.ControlType.Normal, .ToolTip1, objParameterInfo, objParameterInfo.OnMessage, objParameterInfo.OffMessage, CResource.GetResource("ColumnName_WeeklyTimerMon", "", ""), CConst.DoControlEnable.Yes, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                .ctlWeeklyTimerTue.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlWeeklyTimerTue), PsaInputText.ControlType.Normal, .ToolTip1, objParameterInfo, objParameterInfo.OnMessage, objParameterInfo.OffMessage, CResource.GetResource("ColumnName_WeeklyTimerTue", "", ""), CConst.DoControlEnable.Yes, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                .ctlWeeklyTimerWed.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlWeeklyTimerWed), PsaInputText.ControlType.Normal, .ToolTip1, objParameterInfo, objParameterInfo.OnMessage, objParameterInfo.OffMessage, CResource.GetResource("ColumnName_WeeklyTimerWed", "", ""), CConst.DoControlEnable.Yes, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                .ctlWeeklyTimerThu.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlWeeklyTimerThu), PsaInputText.ControlType.Normal, .ToolTip1, objParameterInfo, objParameterInfo.OnMessage, objParameterInfo.OffMessage, CResource.GetResource("ColumnName_WeeklyTimerThu", "", ""), CConst.DoControlEnable.Yes, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                .ctlWeeklyTimerFri.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlWeeklyTimerFri), PsaInputText.ControlType.Normal, .ToolTip1, objParameterInfo, objParameterInfo.OnMessage, objParameterInfo.OffMessage, CResource.GetResource("ColumnName_WeeklyTimerFri", "", ""), CConst.DoControlEnable.Yes, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                .ctlWeeklyTimerSat.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlWeeklyTimerSat), PsaInputText.ControlType.Normal, .ToolTip1, objParameterInfo, objParameterInfo.OnMessage, objParameterInfo.OffMessage, CResource.GetResource("ColumnName_WeeklyTimerSat", "", ""), CConst.DoControlEnable.Yes, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                .ctlWeeklyTimerSun.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlWeeklyTimerSun), PsaInputText.ControlType.Normal, .ToolTip1, objParameterInfo, objParameterInfo.OnMessage, objParameterInfo.OffMessage, CResource.GetResource("ColumnName_WeeklyTimerSun", "", ""), CConst.DoControlEnable.Yes, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                .ctlWeeklyTimerLunchTimeOff.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlWeeklyTimerLunchTimeOff), PsaInputText.ControlType.Normal, .ToolTip1, objParameterInfo, objParameterInfo.OnMessage, objParameterInfo.OffMessage, CResource.GetResource("ColumnName_WeeklyTimerLunchTimeOff", "", ""), CConst.DoControlEnable.Yes, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                .ctlWeeklyTimerOverTime.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, .ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
                ' Only the overtime password gets a definition item, from OverTime.Password, and
                ' it uses the Password control type.
                .ctlWeeklyTimerOverTimePassword.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlWeeklyTimerOverTimePassword), PsaInputText.ControlType.Password, .ToolTip1, objParameterInfo, objParameterInfo.OnMessage, objParameterInfo.OffMessage, CResource.GetResource("ColumnName_WeeklyTimerOverTimePassword", "", ""), CConst.DoControlEnable.Yes, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
            End With
        End Sub

        '''<summary>
        '''定義情報を取得する
        '''</summary>
        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As Define.Objects.Defines.Parameter.CDefineItem
            ' Definitions come from the weekly timer part of the permanent setting validator, but
            ' only the overtime password is mapped.
            Dim objDefine = Define.Validater.DefDevicePermanentSetting_WeeklyTimer
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlWeeklyTimerOverTimePassword
                    Return objDefine.OverTime.Password
            End Select
            ' This Nothing is what InitControl passes on for the weekday and lunch time controls.
            Return Nothing
        End Function

        '''<summary>
        ''' 開始・終了時刻を「hh:mm-hh:mm」の文字列にする
        '''</summary>
        Public Shared Function GetTimeText(ByVal objOnTime As Object, ByVal objOffTime As Object) As String
            ' The parameters are Object, so Hour and Minute are resolved by late binding at run
            ' time, and a missing member throws MissingMemberException. The parts are joined with
            ' & as they are, with no padding: if Hour and Minute are numbers, 8:30 to 17:05
            ' becomes "8:30-17:5". SetTimeText reverses this format.
            Return objOnTime.Hour & ":" & objOnTime.Minute & "-" & objOffTime.Hour & ":" & objOffTime.Minute
        End Function

        '''<summary>
        ''' 「hh:mm-hh:mm」の文字列を開始・終了時刻に戻す。形の違う文字列は開始時刻の時に入り、入力チェックでエラーになる
        '''</summary>
        Public Shared Sub SetTimeText(ByVal strText As String, ByVal objOnTime As Object, ByVal objOffTime As Object)
            ' Splitting on both '-' and ':' turns "8:30-17:05" into the four parts 8, 30, 17 and
            ' 05. A string without exactly three separators gives some other count and goes to the
            ' Else branch: "8:30" gives two parts and an empty string gives one. A Nothing strText
            ' throws NullReferenceException here.
            Dim strParts() As String = strText.Split(New Char() {"-"c, ":"c})
            If strParts.Length = 4 Then
                ' Parts are written in the order GetTimeText emits them (on hour, on minute, off
                ' hour, off minute), so its output splits back onto the same members. The parts
                ' are assigned as strings, and any conversion is left to the late-bound property
                ' set.
                objOnTime.Hour = strParts(0)
                objOnTime.Minute = strParts(1)
                objOffTime.Hour = strParts(2)
                objOffTime.Minute = strParts(3)
            Else
                ' The whole unsplit text goes into the on time's Hour, and the other three members
                ' keep their previous values.
                objOnTime.Hour = strText
            End If
        End Sub

#End Region

    End Class
End Namespace
