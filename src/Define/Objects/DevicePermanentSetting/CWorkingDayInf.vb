Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting

    ''' <summary>
    ''' 稼働日の定義
    ''' </summary>
    Public Class CWorkingDayInf

        ''' <summary>
        ''' Year and Month are separate CDefineItem values. The class does not combine or validate
        ''' them, and the setting list beside them is not keyed by them here.
        ''' </summary>
        Public Property Year As New CDefineItem
        Public Property Month As New CDefineItem
        Public Property WorkingDaySettingList As New Parameter.WorkingDay.CWorkingDaySettingList

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CWorkingDayInf
        '------------------------------------------------------------------------------
        Public Function Copy() As CWorkingDayInf

            Dim objReturn As New CWorkingDayInf
            ' Year, Month and the Parameter.WorkingDay setting list are each copied through their
            ' own Copy. A member left Nothing on the source stops the copy with a
            ' NullReferenceException.
            With objReturn
                .Year = Me.Year.Copy()
                .Month = Me.Month.Copy()
                .WorkingDaySettingList = Me.WorkingDaySettingList.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
