Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.WorkingDay

    ''' <summary>
    ''' 稼働日の定義
    ''' </summary>
    Public Class CWorkingDay

        ''' <summary>
        ''' Both items start as new CDefineItem instances, so Copy needs no null check; setting
        ''' either to Nothing makes Copy throw.
        ''' </summary>
        Public Property Day As New CDefineItem
        Public Property Enable As New CDefineItem

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CWorkingDay
        '------------------------------------------------------------------------------
        Public Function Copy() As CWorkingDay

            Dim objReturn As New CWorkingDay
            With objReturn
                ' Day and Enable are copied separately through CDefineItem.Copy; the order does
                ' not matter.
                .Day = Me.Day.Copy()
                .Enable = Me.Enable.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
