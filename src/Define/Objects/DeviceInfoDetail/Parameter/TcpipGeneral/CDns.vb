Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral

    ''' <summary>
    ''' DNSの定義
    ''' </summary>
    Public Class CDns

        ''' <summary>
        ''' Each property starts as a new object through its initializer, so a fresh CDns has no
        ''' Nothing members unless a caller assigns one.
        ''' </summary>
        Public Property DnsServerAutoObtain As New CDefineItem
        Public Property DnsDomainAutoObtain As New CDefineItem
        Public Property DomainName As New CDefineItem
        Public Property HostName As New CDefineItem
        Public Property DynamicDnsSetting As New CDefineItem
        ''' <summary>
        ''' ServerList and DnsSearchDomainList are nested definition types with their own Copy
        ''' methods, so copying recurses into them.
        ''' </summary>
        Public Property ServerList As New CServerList
        Public Property DnsSearchDomainList As New CDnsSearchDomainList

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CDns
        '------------------------------------------------------------------------------
        Public Function Copy() As CDns

            Dim objReturn As New CDns
            ' Inside the With block the dotted names target objReturn while Me still names the
            ' source, so each line reads from this instance and writes to the new one. The seven
            ' assignments are independent and could run in any order.
            With objReturn
                .DnsServerAutoObtain = Me.DnsServerAutoObtain.Copy()
                .DnsDomainAutoObtain = Me.DnsDomainAutoObtain.Copy()
                .DomainName = Me.DomainName.Copy()
                .HostName = Me.HostName.Copy()
                .DynamicDnsSetting = Me.DynamicDnsSetting.Copy()
                .ServerList = Me.ServerList.Copy()
                .DnsSearchDomainList = Me.DnsSearchDomainList.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
