Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral

    ''' <summary>
    ''' 自動設定の定義
    ''' </summary>
    Public Class CAutoConfig

        ''' <summary>
        ''' Index and Enable are the only two members, both CDefineItem created New.
        ''' </summary>
        Public Property Index As New CDefineItem
        Public Property Enable As New CDefineItem

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CAutoConfig
        '------------------------------------------------------------------------------
        Public Function Copy() As CAutoConfig

            ' Copy builds a new CAutoConfig and then replaces both default items with copies of
            ' this object's Index and Enable.
            Dim objReturn As New CAutoConfig
            With objReturn
                .Index = Me.Index.Copy()
                .Enable = Me.Enable.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
