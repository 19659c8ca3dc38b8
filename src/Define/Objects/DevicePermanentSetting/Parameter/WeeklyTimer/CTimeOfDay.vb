Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.WeeklyTimer

    ''' <summary>
    ''' 時刻（時、分）の定義
    ''' </summary>
    Public Class CTimeOfDay

        ''' <summary>
        ''' Hour and Minute are separate definition items; both start as new instances, so Copy can
        ''' call Copy on them without null checks.
        ''' </summary>
        Public Property Hour As New CDefineItem
        Public Property Minute As New CDefineItem

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CTimeOfDay
        '------------------------------------------------------------------------------
        Public Function Copy() As CTimeOfDay

            ' CLunchTime and CWeeklyTimerSetting each call this method for both OnTime and
            ' OffTime.
            Dim objReturn As New CTimeOfDay
            With objReturn
                ' Each part goes through CDefineItem.Copy rather than copying this instance's
                ' reference; setting either part to Nothing makes this throw.
                .Hour = Me.Hour.Copy()
                .Minute = Me.Minute.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
