Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.Power

    ''' <summary>
    ''' スリープモードの定義
    ''' </summary>
    Public Class CSleepMode

        ''' <summary>
        ''' Value is kept and copied apart from Enable. Nothing here ties the two together.
        ''' </summary>
        Public Property Enable As New CDefineItem
        Public Property Value As New CDefineItem

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CSleepMode
        '------------------------------------------------------------------------------
        Public Function Copy() As CSleepMode

            ' The new instance's initializer-made items are overwritten below, so only the copied
            ' values survive in the returned object.
            Dim objReturn As New CSleepMode
            With objReturn
                .Enable = Me.Enable.Copy()
                .Value = Me.Value.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
