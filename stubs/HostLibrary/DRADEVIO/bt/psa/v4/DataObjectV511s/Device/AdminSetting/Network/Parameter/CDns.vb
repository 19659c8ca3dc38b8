' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CDns.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   <Serializable()>
   Public Class CDns
      Inherits CDataObject

      Public Property DnsDomainAutoObtain As String = Boolean.FalseString
      Public Property DnsSearchDomainList As New CDnsSearchDomainList()
      Public Property DnsServerAutoObtain As String = Boolean.FalseString
      Public Property DNSServerList As New CDNSServerList()
      Public Property DomainName As String = ""
      Public Property DynamicDnsSetting As String = Boolean.FalseString
      Public Property HostName As String = ""
      Public Property IsDnsSearchDomainAutoObtain As Boolean
      Public Property IsIpv6DnsServerAutoObtain As Boolean
      Public Property IsLlmnr As Boolean

      Public Property IsDnsDomainAutoObtain() As Boolean
         Get
            Return CDataModelCopy.IsOn(DnsDomainAutoObtain)
         End Get
         Set(ByVal value As Boolean)
            DnsDomainAutoObtain = CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsDnsServerAutoObtain() As Boolean
         Get
            Return CDataModelCopy.IsOn(DnsServerAutoObtain)
         End Get
         Set(ByVal value As Boolean)
            DnsServerAutoObtain = CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsDynamicDnsSetting() As Boolean
         Get
            Return CDataModelCopy.IsOn(DynamicDnsSetting)
         End Get
         Set(ByVal value As Boolean)
            DynamicDnsSetting = CDataModelCopy.OnText(value)
         End Set
      End Property

      ''' <summary>The DNSServerList part of CDns.</summary>
      <Serializable()>
      Public Class CDNSServerList
         Inherits CDataList(Of Device.AdminSetting.Network.Parameter.CDnsServer)
      End Class

      ''' <summary>The DnsSearchDomainList part of CDns.</summary>
      <Serializable()>
      Public Class CDnsSearchDomainList
         Inherits CDataList(Of Device.AdminSetting.Network.Parameter.CDnsSearchDomain)
      End Class
   End Class

End Namespace
