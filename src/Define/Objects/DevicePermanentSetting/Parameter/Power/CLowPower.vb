Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.Power

    ''' <summary>
    ''' 低電力モードの定義
    ''' </summary>
    Public Class CLowPower

        ''' <summary>
        ''' This is the sole setting, and the class adds no rule about what Value may hold.
        ''' </summary>
        Public Property Value As New CDefineItem

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CLowPower
        '------------------------------------------------------------------------------
        Public Function Copy() As CLowPower

            Dim objReturn As New CLowPower
            With objReturn
                ' Copy returns a new CLowPower whose Value is whatever CDefineItem.Copy produces
                ' from the source's Value. It throws if that Value is Nothing.
                .Value = Me.Value.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
