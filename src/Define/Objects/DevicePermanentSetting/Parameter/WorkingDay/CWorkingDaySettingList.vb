Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.WorkingDay

    ''' <summary>
    ''' 稼働日の一覧の定義
    ''' </summary>
    Public Class CWorkingDaySettingList

        ''' <summary>
        ''' Definition item for the entry count; Ipp.Valids uses the same ArraySize shape to check a
        ''' list's Count as text.
        ''' </summary>
        Public Property ArraySize As New CDefineItem
        ''' <summary>
        ''' A single CWorkingDay held next to ArraySize, not a collection of entries.
        ''' </summary>
        Public Property WorkingDay As New CWorkingDay

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CWorkingDaySettingList
        '------------------------------------------------------------------------------
        Public Function Copy() As CWorkingDaySettingList

            Dim objReturn As New CWorkingDaySettingList
            With objReturn
                .ArraySize = Me.ArraySize.Copy()
                ' CWorkingDay.Copy builds a new CWorkingDay, so the copied list does not share its
                ' element definition with this one.
                .WorkingDay = Me.WorkingDay.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
