Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting

    ''' <summary>
    ''' ウィークリータイマーの定義
    ''' </summary>
    Public Class CWeeklyTimer

        Public Property Enable As New CDefineItem
        ''' <summary>
        ''' LunchTime, OverTime and WeeklyTimerSettingList come from the Parameter.WeeklyTimer
        ''' namespace, resolved relative to DevicePermanentSetting. Each of these types must expose
        ''' its own Copy that returns its own type.
        ''' </summary>
        Public Property LunchTime As New Parameter.WeeklyTimer.CLunchTime
        Public Property OverTime As New Parameter.WeeklyTimer.COverTime
        Public Property WeeklyTimerSettingList As New Parameter.WeeklyTimer.CWeeklyTimerSettingList

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CWeeklyTimer
        '------------------------------------------------------------------------------
        Public Function Copy() As CWeeklyTimer

            Dim objReturn As New CWeeklyTimer
            ' Whatever Enable holds, the other three members are copied too. Nothing here makes
            ' copying them depend on Enable.
            With objReturn
                .Enable = Me.Enable.Copy()
                .LunchTime = Me.LunchTime.Copy()
                .OverTime = Me.OverTime.Copy()
                .WeeklyTimerSettingList = Me.WeeklyTimerSettingList.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
