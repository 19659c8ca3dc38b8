Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral

    ''' <summary>
    ''' DNS検索ドメインの一覧の定義
    ''' </summary>
    Public Class CDnsSearchDomainList

        ''' <summary>
        ''' This pairs an ArraySize item with one CDnsSearchDomain object instead of an array of
        ''' them. No code here checks that the two agree.
        ''' </summary>
        Public Property ArraySize As New CDefineItem
        Public Property DnsSearchDomain As New CDnsSearchDomain

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CDnsSearchDomainList
        '------------------------------------------------------------------------------
        Public Function Copy() As CDnsSearchDomainList

            Dim objReturn As New CDnsSearchDomainList
            With objReturn
                .ArraySize = Me.ArraySize.Copy()
                ' This calls CDnsSearchDomain.Copy, which in turn copies its DomainName, so
                ' copying walks down to that innermost item.
                .DnsSearchDomain = Me.DnsSearchDomain.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
