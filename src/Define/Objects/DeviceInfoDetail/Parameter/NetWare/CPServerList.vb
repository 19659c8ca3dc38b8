Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.NetWare

    ''' <summary>
    ''' NetWareプリントサーバーの一覧の定義
    ''' </summary>
    Public Class CPServerList

        ''' <summary>
        ''' ArraySize sits beside a single CPServer. The class holds no collection and does not
        ''' check ArraySize.
        ''' </summary>
        Public Property ArraySize As New CDefineItem
        Public Property PServer As New CPServer

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CPServerList
        '------------------------------------------------------------------------------
        Public Function Copy() As CPServerList

            ' Both members are copied through their own Copy methods, so all eight items of the
            ' nested CPServer are copied too.
            Dim objReturn As New CPServerList
            With objReturn
                .ArraySize = Me.ArraySize.Copy()
                .PServer = Me.PServer.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
