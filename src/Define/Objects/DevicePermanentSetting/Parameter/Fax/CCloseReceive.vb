Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.Fax

    ''' <summary>
    ''' 閉域受信の定義
    ''' </summary>
    Public Class CCloseReceive

        Public Property CloseOn As New CDefineItem
        ''' <summary>
        ''' Password is held as a CDefineItem, just like CloseOn. This class copies it the same way
        ''' and does nothing else with it.
        ''' </summary>
        Public Property Password As New CDefineItem

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CCloseReceive
        '------------------------------------------------------------------------------
        Public Function Copy() As CCloseReceive

            Dim objReturn As New CCloseReceive
            With objReturn
                ' The copy holds whatever CDefineItem.Copy gives back for each item. Whether the
                ' Password value itself is duplicated or shared is decided there.
                .CloseOn = Me.CloseOn.Copy()
                .Password = Me.Password.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
