Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.Fax

    ''' <summary>
    ''' リモート切替の定義
    ''' </summary>
    Public Class CRemoteOn

        ''' <summary>
        ''' No is a plain CDefineItem next to Enable. The class gives it no format or range.
        ''' </summary>
        Public Property Enable As New CDefineItem
        Public Property No As New CDefineItem

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CRemoteOn
        '------------------------------------------------------------------------------
        Public Function Copy() As CRemoteOn

            Dim objReturn As New CRemoteOn
            ' Each line reads from Me and writes to objReturn. If a property was set to Nothing on
            ' the source, calling Copy on it throws.
            With objReturn
                .Enable = Me.Enable.Copy()
                .No = Me.No.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
