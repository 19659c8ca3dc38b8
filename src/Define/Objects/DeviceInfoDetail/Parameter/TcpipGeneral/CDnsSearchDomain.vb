Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral

    ''' <summary>
    ''' DNS検索ドメインの定義
    ''' </summary>
    Public Class CDnsSearchDomain

        ''' <summary>
        ''' This holds a single DomainName item. CDnsSearchDomainList holds one of these objects as
        ''' its element.
        ''' </summary>
        Public Property DomainName As New CDefineItem

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CDnsSearchDomain
        '------------------------------------------------------------------------------
        Public Function Copy() As CDnsSearchDomain

            Dim objReturn As New CDnsSearchDomain
            With objReturn
                ' The copy holds whatever CDefineItem.Copy returns, so that method, not this one,
                ' decides how deep the duplicate goes.
                .DomainName = Me.DomainName.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
