' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CDns.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   ''' <summary>Device.AdminSetting.Network.Parameter.CDns</summary>
   <Serializable()>
   Public Class CDns

      Public Property DnsDomainAutoObtain As String = ""
      Public Property DnsSearchDomainList As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CDns.CDnsSearchDomainList = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CDns.CDnsSearchDomainList()
      Public Property DnsServerAutoObtain As String = ""
      Public Property DNSServerList As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CDns.CDNSServerList = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CDns.CDNSServerList()
      Public Property DomainName As String = ""
      Public Property DynamicDnsSetting As String = ""
      Public Property HostName As String = ""
      Public Property IsDnsDomainAutoObtain() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(DnsDomainAutoObtain)
         End Get
         Set(ByVal value As Boolean)
            DnsDomainAutoObtain = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsDnsSearchDomainAutoObtain As Boolean
      Public Property IsDnsServerAutoObtain() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(DnsServerAutoObtain)
         End Get
         Set(ByVal value As Boolean)
            DnsServerAutoObtain = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsDynamicDnsSetting() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(DynamicDnsSetting)
         End Get
         Set(ByVal value As Boolean)
            DynamicDnsSetting = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsIpv6DnsServerAutoObtain As Boolean
      Public Property IsLlmnr As Boolean

      ''' <summary>‹Network.Parameter.CDns.DNSServerList›</summary>
      <Serializable()>
      Public Class CDNSServerList
         Inherits Global.System.Collections.Generic.List(Of Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CDnsServer)

      End Class

      ''' <summary>‹Network.Parameter.CDns.DnsSearchDomainList›</summary>
      <Serializable()>
      Public Class CDnsSearchDomainList
         Inherits Global.System.Collections.Generic.List(Of Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CDnsSearchDomain)

      End Class
   End Class

End Namespace
