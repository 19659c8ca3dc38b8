Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.WeeklyTimer

    ''' <summary>
    ''' 時間外使用の定義
    ''' </summary>
    Public Class COverTime

        ''' <summary>
        ''' Both items start as new CDefineItem instances, so Copy needs no null check; setting
        ''' either to Nothing makes Copy throw.
        ''' </summary>
        Public Property Enable As New CDefineItem
        Public Property Password As New CDefineItem

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：COverTime
        '------------------------------------------------------------------------------
        Public Function Copy() As COverTime

            Dim objReturn As New COverTime
            With objReturn
                .Enable = Me.Enable.Copy()
                ' Password goes through CDefineItem.Copy like Enable; the returned object does not
                ' take this instance's Password reference.
                .Password = Me.Password.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
