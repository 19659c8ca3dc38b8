' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CIpv6Address.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   ''' <summary>Device.AdminSetting.Network.Parameter.CIpv6Address</summary>
   <Serializable()>
   Public Class CIpv6Address

      Public Property AutoInfo As String = ""
      Public Property GatewayAddress As String = ""
      Public Property GlobalAddress As String = ""
      Public Property IsAuto As Boolean
      Public Property LinkLocalAddress As String = ""
      Public Property PrefixLength As String = ""
   End Class

End Namespace
