' Compares a program page name parameter with its definition through the inherited chkDefineItem,
' checking Name and then Index; the first mismatch records an error item through setErrorItem and
' returns False, otherwise the result is True.
Option Strict On
Option Explicit On

Namespace Define.Valid.Address

    Public Class ProgramPageName
        Inherits Check.CommonCheck

        Overloads Shared Function Valid(ByVal objCheckObject As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CProgramPageName, ByVal objDefObject As Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Address.CProgramPageName) As Boolean
            With objCheckObject
                If Not chkDefineItem(.Name, objDefObject.Name) Then
                    setErrorItem(Constant.Fixed.WEEKLY_TIMER.WeeklyTimerSettingList_WeeklyTimerSetting_Enable)
                    Return False
                End If

                ' Index is compared only after Name has passed, so at most one error item is
                ' recorded per call.
                If Not chkDefineItem(.Index, objDefObject.Index) Then
                    'テキトー
                    setErrorItem(Constant.Fixed.WEEKLY_TIMER.WeeklyTimerSettingList_WeeklyTimerSetting_Week)
                    Return False
                End If
            End With

            Return True
        End Function
    End Class
End Namespace
