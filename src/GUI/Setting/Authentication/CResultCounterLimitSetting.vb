' Validates and applies print-count limit edits for three counters (total, color, black-and-white)
' across track entries and user entries. SetControls must run first: it binds the combo boxes and
' check boxes, derives each counter's upper bound from the setting definition, and writes that
' range into the labels. Varidator then checks the bound controls against those bounds and records
' in ErrorPosition which counter failed. The caller fills the SettingValue properties and
' CalculationMethod, then runs UpdateLimitSettingTrack or UpdateLimitSettingUser per entry; both
' share SetLimitSetting to compute, clamp and store each new limit. The counter-clear methods only
' flag entries and read none of this state.
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter

Namespace GUI.Setting.Authentication
    Public Class CResultCounterLimitSetting
        ''' <summary>
        ''' Upper bounds come from GetMax and are set by SetControls. They serve both to validate
        ''' typed input in VaridatorItem and to clamp computed limits in SetLimitSetting.
        ''' </summary>
        Private myLimitMaxTotal As Integer
        Private myLimitMaxColor As Integer
        Private myLimitMaxBw As Integer
        Private myComboTotal As ComboBox
        Private myComboColor As ComboBox
        Private myComboBw As ComboBox
        Private myCheckTotal As CheckBox
        Private myCheckColor As CheckBox
        Private myCheckBw As CheckBox
        Private myErrorPosition As ErrorPositionType = ErrorPositionType.NoError
        Private myTarget As TargetType = TargetType.AllItem
        Private myCalculationMethod As CalculationMethodType = CalculationMethodType.AddCounterValue
        ''' <summary>
        ''' -1 means no value, because the update methods only touch a counter whose setting value
        ''' is above zero.
        ''' </summary>
        Private mySettingValueTotal As Integer = -1
        Private mySettingValueColor As Integer = -1
        Private mySettingValueBw As Integer = -1
        ''' <summary>
        ''' When True, limits may be switched on for entries whose three limits are all off (see
        ''' blnSettingOffToOn in the update methods).
        ''' </summary>
        Private mySettingOffToOn As Boolean = False
        Private myDataCount As Integer
        Private mySelectedItemCount As Integer
        Private myTotalSettingItemCount As Integer
        Private myColorSettingItemCount As Integer
        Private myBwSettingItemCount As Integer
        Public ReadOnly Property ErrorPosition() As ErrorPositionType
            Get
                Return myErrorPosition
            End Get
        End Property
        Public Property Target() As TargetType
            Get
                Return myTarget
            End Get
            Set(ByVal Value As TargetType)
                myTarget = Value
            End Set
        End Property
        Public Property CalculationMethod() As CalculationMethodType
            Get
                Return myCalculationMethod
            End Get
            Set(ByVal Value As CalculationMethodType)
                myCalculationMethod = Value
            End Set
        End Property
        Public Property SettingValueTotal() As Integer
            Get
                Return mySettingValueTotal
            End Get
            Set(ByVal Value As Integer)
                mySettingValueTotal = Value
            End Set
        End Property
        Public Property SettingValueColor() As Integer
            Get
                Return mySettingValueColor
            End Get
            Set(ByVal Value As Integer)
                mySettingValueColor = Value
            End Set
        End Property
        Public Property SettingValueBw() As Integer
            Get
                Return mySettingValueBw
            End Get
            Set(ByVal Value As Integer)
                mySettingValueBw = Value
            End Set
        End Property
        Public Property SettingOffToOn() As Boolean
            Get
                Return mySettingOffToOn
            End Get
            Set(ByVal Value As Boolean)
                mySettingOffToOn = Value
            End Set
        End Property
        Public Property DataCount() As Integer
            Get
                Return myDataCount
            End Get
            Set(ByVal Value As Integer)
                myDataCount = Value
            End Set
        End Property
        Public Property SelectedItemCount() As Integer
            Get
                Return mySelectedItemCount
            End Get
            Set(ByVal Value As Integer)
                mySelectedItemCount = Value
            End Set
        End Property
        Public Property TotalSettingItemCount() As Integer
            Get
                Return myTotalSettingItemCount
            End Get
            Set(ByVal Value As Integer)
                myTotalSettingItemCount = Value
            End Set
        End Property
        Public Property ColorSettingItemCount() As Integer
            Get
                Return myColorSettingItemCount
            End Get
            Set(ByVal Value As Integer)
                myColorSettingItemCount = Value
            End Set
        End Property
        Public Property BwSettingItemCount() As Integer
            Get
                Return myBwSettingItemCount
            End Get
            Set(ByVal Value As Integer)
                myBwSettingItemCount = Value
            End Set
        End Property
        Public Overloads Sub SetControls(ByVal objComboTotal As ComboBox, ByVal objCheckTotal As CheckBox, ByVal objLabelTotal As Label, _
                                         ByVal objComboColor As ComboBox, ByVal objCheckColor As CheckBox, ByVal objLabelColor As Label, _
                                         ByVal objComboBw As ComboBox, ByVal objCheckBw As CheckBox, ByVal objLabelbw As Label, _
                                         ByVal objTrackSetting As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Auth.CTrackSetting)
            myComboTotal = objComboTotal
            myComboColor = objComboColor
            myComboBw = objComboBw
            myCheckTotal = objCheckTotal
            myCheckColor = objCheckColor
            myCheckBw = objCheckBw
            ' Bounds and labels come from whichever overload ran last, so Varidator and the update
            ' methods use that definition's bounds.
            myLimitMaxTotal = GetMax(objTrackSetting.TotalPrint.Limit)
            myLimitMaxColor = GetMax(objTrackSetting.ColorPrint.Limit)
            myLimitMaxBw = GetMax(objTrackSetting.BwPrint.Limit)
            objLabelTotal.Text = "(1-" & myLimitMaxTotal.ToString & ")"
            objLabelColor.Text = "(1-" & myLimitMaxColor.ToString & ")"
            objLabelbw.Text = "(1-" & myLimitMaxBw.ToString & ")"
            ' MaxLength caps typing in each combo box, while VaridatorItem still compares the text
            ' length against the digit count of the bound.
            objComboTotal.MaxLength = objTrackSetting.TotalPrint.Limit.MaxLength
            objComboColor.MaxLength = objTrackSetting.ColorPrint.Limit.MaxLength
            objComboBw.MaxLength = objTrackSetting.BwPrint.Limit.MaxLength
        End Sub
        ''' <summary>
        ''' Works the same as the track overload, but reads the limit definitions from a user
        ''' authentication setting.
        ''' </summary>
        Public Overloads Sub SetControls(ByVal objComboTotal As ComboBox, ByVal objCheckTotal As CheckBox, ByVal objLabelTotal As Label, _
                                         ByVal objComboColor As ComboBox, ByVal objCheckColor As CheckBox, ByVal objLabelColor As Label, _
                                         ByVal objComboBw As ComboBox, ByVal objCheckBw As CheckBox, ByVal objLabelbw As Label, _
                                         ByVal objAuthUserSetting As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Auth.CAuthUserSetting)
            myComboTotal = objComboTotal
            myComboColor = objComboColor
            myComboBw = objComboBw
            myCheckTotal = objCheckTotal
            myCheckColor = objCheckColor
            myCheckBw = objCheckBw
            myLimitMaxTotal = GetMax(objAuthUserSetting.TotalPrint.Limit)
            myLimitMaxColor = GetMax(objAuthUserSetting.ColorPrint.Limit)
            myLimitMaxBw = GetMax(objAuthUserSetting.BwPrint.Limit)
            objLabelTotal.Text = "(1-" & myLimitMaxTotal.ToString & ")"
            objLabelColor.Text = "(1-" & myLimitMaxColor.ToString & ")"
            objLabelbw.Text = "(1-" & myLimitMaxBw.ToString & ")"
            objComboTotal.MaxLength = objAuthUserSetting.TotalPrint.Limit.MaxLength
            objComboColor.MaxLength = objAuthUserSetting.ColorPrint.Limit.MaxLength
            objComboBw.MaxLength = objAuthUserSetting.BwPrint.Limit.MaxLength
        End Sub
        ''' <summary>
        ''' Prefers an explicit numeric Max. Otherwise it builds the largest number with MaxLength
        ''' digits, e.g. MaxLength 4 gives "9999", which the return converts to 9999. When neither
        ''' is numeric it returns 0, so the label reads "(1-0)" and VaridatorItem rejects any value
        ''' in a checked counter.
        ''' </summary>
        Private Function GetMax(ByVal objDefineItem As CDefineItem) As Integer
            If IsNumeric(objDefineItem.Max) Then
                Return objDefineItem.Max
            ElseIf IsNumeric(objDefineItem.MaxLength) Then
                Dim limit As Integer = objDefineItem.MaxLength
                Return "".PadLeft(limit, "9"c)
            End If
            Return 0
        End Function
        ''' <summary>
        ''' Returns a message key, or an empty string when the input is valid. At least one counter
        ''' must be checked. The counters are then tested in total, color, black-and-white order,
        ''' the first failure wins, and ErrorPosition is set to that counter. Unchecked counters
        ''' pass whatever their text holds.
        ''' </summary>
        Public Function Varidator() As String
            Dim strLimitError As String = ""
            If IsChecked(myCheckTotal) OrElse IsChecked(myCheckColor) OrElse _
                    IsChecked(myCheckBw) Then
            Else
                myErrorPosition = ErrorPositionType.TotalChecked
                Return "Message_NoChecked"
            End If

            strLimitError = VaridatorItem(myComboTotal, myCheckTotal, myLimitMaxTotal)
            If strLimitError <> "" Then
                myErrorPosition = ErrorPositionType.TotalLimit
                Return strLimitError
            End If
            strLimitError = VaridatorItem(myComboColor, myCheckColor, myLimitMaxColor)
            If strLimitError <> "" Then
                myErrorPosition = ErrorPositionType.ColorLimit
                Return strLimitError
            End If
            strLimitError = VaridatorItem(myComboBw, myCheckBw, myLimitMaxBw)
            If strLimitError <> "" Then
                myErrorPosition = ErrorPositionType.BwLimit
                Return strLimitError
            End If
            Return strLimitError
        End Function
        ''' <summary>
        ''' Only Checked counts, so Indeterminate is treated as unchecked.
        ''' </summary>
        Private Function IsChecked(ByVal objCheckBox As CheckBox) As Boolean
            Dim state As CheckState = objCheckBox.CheckState
            Select Case state
                Case CheckState.Checked
                    Return True
                Case Else
                    Return False
            End Select
        End Function
        ''' <summary>
        ''' The tests run in order so the text tests come before CInt. With a bound of 500, "-5"
        ''' fails the minus test, "1000" fails the length test (4 digits against 3) before any
        ''' conversion, and "700" passes the length test but fails the range test. Returns an empty
        ''' string when the counter is unchecked or valid.
        ''' </summary>
        Private Function VaridatorItem(ByVal objCombo As ComboBox, ByVal objCheck As CheckBox, ByVal intLimitMax As Integer) As String
            If IsChecked(objCheck) Then
                If IsNumeric(objCombo.Text) = False Then
                    Return "Message_NoNumeric"
                ElseIf InStr(objCombo.Text, "-") <> 0 Then
                    Return "Message_CannotInputMinus"
                ElseIf Len(objCombo.Text) > Len(intLimitMax.ToString) Then
                    Return "Message_Limit_Over"
                ElseIf CInt(objCombo.Text) > intLimitMax Or CInt(objCombo.Text) < 1 Then
                    Return "Message_Limit_Over"
                End If
            End If
            Return ""
        End Function
        ''' <summary>
        ''' Applies the stored setting values to one track entry, leaving entries that are not
        ''' entered unchanged.
        ''' </summary>
        Public Sub UpdateLimitSettingTrack(ByVal objTrackInfo As CTrackInfo, ByVal objColorManage As CUserAndTrack)
            With objTrackInfo
                If .IsEntry = False Then
                    Return
                End If

                Dim blnUpdateFlagTotal As Boolean = False
                Dim blnUpdateFlagColor As Boolean = False
                Dim blnUpdateFlagBw As Boolean = False

                With .TrackSetting
                    ' Off-to-on switching is allowed only when the entry has all three limits off.
                    ' For example, an entry with only the color limit on gets no new total or
                    ' black-and-white limit, because those limits stay off.
                    Dim blnSettingOffToOn As Boolean = mySettingOffToOn And Not (.TotalPrint.IsLimitOn Or _
                        .ColorPrint.IsLimitOn Or _
                        .BwPrint.IsLimitOn)
                    ' A setting value of zero or less (including the -1 default) leaves this
                    ' counter's limit untouched.
                    If mySettingValueTotal > 0 Then
                        blnUpdateFlagTotal = SetLimitSetting(.TotalPrint.IsLimitOn, _
                            .TotalPrint.Limit, _
                            mySettingValueTotal, .TotalPrint.LimitValue, _
                            objTrackInfo.TrackCounter.TotalCounter, myLimitMaxTotal, blnSettingOffToOn)
                    End If
                    If mySettingValueColor > 0 Then
                        blnUpdateFlagColor = SetLimitSetting(.ColorPrint.IsLimitOn, _
                            .ColorPrint.Limit, _
                            mySettingValueColor, .ColorPrint.LimitValue, _
                            objTrackInfo.TrackCounter.ColorCounter(objColorManage), myLimitMaxColor, blnSettingOffToOn)
                    End If
                    If mySettingValueBw > 0 Then
                        blnUpdateFlagBw = SetLimitSetting(.BwPrint.IsLimitOn, _
                            .BwPrint.Limit, _
                            mySettingValueBw, .BwPrint.LimitValue, _
                            objTrackInfo.TrackCounter.BwCounter(objColorManage), myLimitMaxBw, blnSettingOffToOn)
                    End If
                End With

                ' A changed entry flagged Edit is reset to None, while other flags such as Add are
                ' kept.
                If blnUpdateFlagTotal OrElse blnUpdateFlagColor OrElse _
                        blnUpdateFlagBw Then
                    If .EditFlag = CEnumDefine.EEditFlag.Edit Then
                        .EditFlag = CEnumDefine.EEditFlag.None
                    End If
                End If
            End With
        End Sub
        ''' <summary>
        ''' Mirrors UpdateLimitSettingTrack for a user entry, reading AuthUserSetting and
        ''' AuthCounter instead of TrackSetting and TrackCounter.
        ''' </summary>
        Public Sub UpdateLimitSettingUser(ByVal objUserInfo As CUserInfo, ByVal objColorManage As CUserAndTrack)
            With objUserInfo
                If .IsEntry = False Then
                    Return
                End If

                Dim blnUpdateFlagTotal As Boolean = False
                Dim blnUpdateFlagColor As Boolean = False
                Dim blnUpdateFlagBw As Boolean = False

                With .AuthUserSetting
                    Dim blnSettingOffToOn As Boolean = mySettingOffToOn And Not (.TotalPrint.IsLimitOn Or _
                        .ColorPrint.IsLimitOn Or _
                        .BwPrint.IsLimitOn)
                    If mySettingValueTotal > 0 Then
                        blnUpdateFlagTotal = SetLimitSetting(.TotalPrint.IsLimitOn, _
                            .TotalPrint.Limit, _
                            mySettingValueTotal, .TotalPrint.LimitValue, _
                            objUserInfo.AuthCounter.TotalCounter, myLimitMaxTotal, blnSettingOffToOn)
                    End If
                    If mySettingValueColor > 0 Then
                        blnUpdateFlagColor = SetLimitSetting(.ColorPrint.IsLimitOn, _
                            .ColorPrint.Limit, _
                            mySettingValueColor, .ColorPrint.LimitValue, _
                            objUserInfo.AuthCounter.ColorCounter(objColorManage), myLimitMaxColor, blnSettingOffToOn)
                    End If
                    If mySettingValueBw > 0 Then
                        blnUpdateFlagBw = SetLimitSetting(.BwPrint.IsLimitOn, _
                            .BwPrint.Limit, _
                            mySettingValueBw, .BwPrint.LimitValue, _
                            objUserInfo.AuthCounter.BwCounter(objColorManage), myLimitMaxBw, blnSettingOffToOn)
                    End If
                End With

                If blnUpdateFlagTotal OrElse blnUpdateFlagColor OrElse _
                        blnUpdateFlagBw Then
                    If .EditFlag = CEnumDefine.EEditFlag.Edit Then
                        .EditFlag = CEnumDefine.EEditFlag.None
                    End If
                End If
            End With
        End Sub
        ''' <summary>
        ''' Computes the new limit, clamps it to the range 1 to intMaxLimitValue, and stores it as
        ''' text only when the limit is already on or may be switched on. Because blnLimitOn and
        ''' strLimit are ByRef, VB writes the changes back to the members the callers passed.
        ''' Returns True only when something was written.
        ''' </summary>
        Private Function SetLimitSetting(ByRef blnLimitOn As Boolean, ByRef strLimit As String, ByVal intSettingValue As Integer, ByVal intOriginalLimitValue As Integer, ByVal intOriginalCounterValue As Integer, ByVal intMaxLimitValue As Integer, ByVal blnSettingOffToOn As Boolean) As Boolean
            Dim intNewLimitValue As Integer = 0
            SetLimitSetting = False

            ' With AddCounterValue, a counter of 120 and a setting of 50 give 170. With
            ' AddOriginalLimitValue, a limit of 980 plus 50 gives 1030, which clamps to 999 when
            ' the bound is 999.
            Select Case myCalculationMethod
                Case CalculationMethodType.AddCounterValue
                    intNewLimitValue = intOriginalCounterValue + intSettingValue
                Case CalculationMethodType.AddOriginalLimitValue
                    intNewLimitValue = intOriginalLimitValue + intSettingValue
            End Select
            If intNewLimitValue > intMaxLimitValue Then
                intNewLimitValue = intMaxLimitValue
            ElseIf intNewLimitValue < 1 Then
                intNewLimitValue = 1
            End If

            ' A limit that is off stays off unless off-to-on switching was allowed, in which case
            ' it is turned on with the new value.
            If blnLimitOn = True Then
                strLimit = intNewLimitValue.ToString
                SetLimitSetting = True
            ElseIf blnSettingOffToOn = True Then
                blnLimitOn = True
                strLimit = intNewLimitValue.ToString
                SetLimitSetting = True
            End If
        End Function
        ''' <summary>
        ''' Flags a track entry for a counter clear. Entries that are not entered or are newly added
        ''' (Add) are skipped, and an Edit flag is reset to None.
        ''' </summary>
        Public Sub UpdateCounterClearSettingTrack(ByVal objTrackInfo As CTrackInfo)
            With objTrackInfo
                If .IsEntry = False Then
                    Return
                ElseIf .EditFlag = CEnumDefine.EEditFlag.Add Then
                    Return
                End If
                .IsExecuteCounterClear = True
                If .EditFlag = CEnumDefine.EEditFlag.Edit Then
                    .EditFlag = CEnumDefine.EEditFlag.None
                End If
            End With
        End Sub
        ''' <summary>
        ''' Follows the same rule as UpdateCounterClearSettingTrack, applied to a user entry.
        ''' </summary>
        Public Sub UpdateCounterClearSettingUser(ByVal objUserInfo As CUserInfo)
            With objUserInfo
                If .IsEntry = False Then
                    Return
                ElseIf .EditFlag = CEnumDefine.EEditFlag.Add Then
                    Return
                End If

                .IsExecuteCounterClear = True
                If .EditFlag = CEnumDefine.EEditFlag.Edit Then
                    .EditFlag = CEnumDefine.EEditFlag.None
                End If
            End With
        End Sub

#Region "Enum"
        ''' <summary>
        ''' Varidator sets TotalChecked when nothing is checked, and the matching Limit value for
        ''' the counter that failed.
        ''' </summary>
        Public Enum ErrorPositionType
            NoError = 0
            TotalChecked = 1
            ColorChecked = 2
            BwChecked = 3
            TotalLimit = 4
            ColorLimit = 5
            BwLimit = 6
        End Enum
        Public Enum TargetType
            SelectedItem = 0
            AllItem = 1
        End Enum
        ''' <summary>
        ''' Selects the base that SetLimitSetting adds the setting value to: the current counter or
        ''' the existing limit.
        ''' </summary>
        Public Enum CalculationMethodType
            AddCounterValue = 0
            AddOriginalLimitValue = 1
        End Enum
#End Region
    End Class
End Namespace
