' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CDnsSearchDomain.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   ''' <summary>Device.AdminSetting.Network.Parameter.CDnsSearchDomain</summary>
   <Serializable()>
   Public Class CDnsSearchDomain

      Public Property DomainName As String = ""
   End Class

End Namespace
