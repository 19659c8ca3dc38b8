Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.WeeklyTimer

    ''' <summary>
    ''' 曜日ごとの設定の定義
    ''' </summary>
    Public Class CWeeklyTimerSetting

        ''' <summary>
        ''' All four properties start with new instances, so Copy can call Copy on each without null
        ''' checks; setting any of them to Nothing makes Copy throw.
        ''' </summary>
        Public Property Week As New CDefineItem
        Public Property Enable As New CDefineItem
        ''' <summary>
        ''' OnTime and OffTime are separate CTimeOfDay objects, each holding its own Hour and Minute
        ''' items.
        ''' </summary>
        Public Property OnTime As New CTimeOfDay
        Public Property OffTime As New CTimeOfDay

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CWeeklyTimerSetting
        '------------------------------------------------------------------------------
        Public Function Copy() As CWeeklyTimerSetting

            Dim objReturn As New CWeeklyTimerSetting
            With objReturn
                .Week = Me.Week.Copy()
                .Enable = Me.Enable.Copy()
                ' CTimeOfDay.Copy builds a new CTimeOfDay, so the copy's OnTime and OffTime are
                ' separate objects from the original's; the four assignments are independent of
                ' each other.
                .OnTime = Me.OnTime.Copy()
                .OffTime = Me.OffTime.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
