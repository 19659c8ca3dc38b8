Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.WeeklyTimer

    ''' <summary>
    ''' 曜日ごとの設定の一覧の定義
    ''' </summary>
    Public Class CWeeklyTimerSettingList

        ''' <summary>
        ''' Definition item for the entry count; Ipp.Valids uses the same ArraySize shape to check a
        ''' list's Count as text.
        ''' </summary>
        Public Property ArraySize As New CDefineItem
        ''' <summary>
        ''' A single CWeeklyTimerSetting held next to ArraySize, not a collection of entries.
        ''' </summary>
        Public Property WeeklyTimerSetting As New CWeeklyTimerSetting

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CWeeklyTimerSettingList
        '------------------------------------------------------------------------------
        Public Function Copy() As CWeeklyTimerSettingList

            Dim objReturn As New CWeeklyTimerSettingList
            With objReturn
                .ArraySize = Me.ArraySize.Copy()
                ' CWeeklyTimerSetting.Copy builds a new object and a new CTimeOfDay for each of
                ' its two times, so the copy shares none of those objects with the original.
                .WeeklyTimerSetting = Me.WeeklyTimerSetting.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
