' Checks a date-time permanent setting against a definition object: the clock fields, the
' time-zone offset nested under them, and the summer-time settings. Every failing field is flagged
' through shared Validater state under its own item constant, and the outcome is read from
' ErrorLists at the end.
Option Explicit On
Option Strict On

Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define

Namespace Define.Valid.DevicePermanentSetting
    ''' <summary>
    ''' Summary of DateTime.
    ''' </summary>
    Public Class DateTime
        Inherits DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Valid.Check.CommonCheck

        Public Shared Function Valids(ByVal objCheckObject As DataObjectV511s.Device.AdminSetting.Permanent.CDateTimeSetting, ByVal objDefObject As Define.Objects.DevicePermanentSetting.CDateTime) As Boolean
            ' ErrorLists is shared across validators, so it is cleared before any check; otherwise
            ' errors from an earlier call would make this one return False.
            Validater.ErrorLists.Clear()
            With objCheckObject
                ' CCommonTimeクラス
                With .ComDateTime
                    ' Checked values come from ComDateTime while the definitions sit under Time,
                    ' so the two object trees are walked in parallel rather than by matching
                    ' names.
                    If Not (chkDefineItem(.Year, objDefObject.Time.Year)) Then
                        setErrorItem(Constant.Fixed.DATE_TIME.Time_Year)
                    End If
                    If Not (chkDefineItem(.Month, objDefObject.Time.Month)) Then
                        setErrorItem(Constant.Fixed.DATE_TIME.Time_Month)
                    End If
                    If Not (chkDefineItem(.Day, objDefObject.Time.Day)) Then
                        setErrorItem(Constant.Fixed.DATE_TIME.Time_Day)
                    End If
                    If Not (chkDefineItem(.Hour, objDefObject.Time.Hour)) Then
                        setErrorItem(Constant.Fixed.DATE_TIME.Time_Hour)
                    End If
                    If Not (chkDefineItem(.Minute, objDefObject.Time.Minute)) Then
                        setErrorItem(Constant.Fixed.DATE_TIME.Time_Minute)
                    End If
                    'CCommonTimeAccessValueクラス
                    With .TimeZone2

                        ' Hour and Minute here bind to TimeZone2 through the inner With, separate
                        ' from the clock Hour and Minute above, and are flagged under their own
                        ' TimeZone2 items.
                        If Not (chkDefineItem(.GmtDirection, objDefObject.Time.TimeZone2.GmtDirection)) Then
                            setErrorItem(Constant.Fixed.DATE_TIME.Time_TimeZone2_GmtDirection)
                        End If
                        If Not (chkDefineItem(.Hour, objDefObject.Time.TimeZone2.Hour)) Then
                            setErrorItem(Constant.Fixed.DATE_TIME.Time_TimeZone2_Hour)
                        End If
                        If Not (chkDefineItem(.Minute, objDefObject.Time.TimeZone2.Minute)) Then
                            setErrorItem(Constant.Fixed.DATE_TIME.Time_TimeZone2_Minute)
                        End If
                    End With
                End With
                'CSummerTimeクラス
                With .SummerTime
                    ' This With is back at the outer object level, so SummerTime is a sibling of
                    ' ComDateTime rather than nested inside it.
                    If Not (chkDefineItem(.Enable, objDefObject.SummerTime.Enable)) Then
                        setErrorItem(Constant.Fixed.DATE_TIME.SummerTime_Enable)
                    End If

                    If Not (chkDefineItem(.Value, objDefObject.SummerTime.Value)) Then
                        setErrorItem(Constant.Fixed.DATE_TIME.SummerTime_Value)
                    End If
                End With

            End With

            If Validater.ErrorLists.Count > 0 Then
                Return False
            End If

            Return True
        End Function

    End Class
End Namespace
