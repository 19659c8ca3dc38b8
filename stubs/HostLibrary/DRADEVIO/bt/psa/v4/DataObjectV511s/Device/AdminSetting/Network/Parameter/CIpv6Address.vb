' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CIpv6Address.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   <Serializable()>
   Public Class CIpv6Address
      Inherits CDataObject

      Public Property AutoInfo As String = ""
      Public Property GatewayAddress As String = ""
      Public Property GlobalAddress As String = ""
      Public Property LinkLocalAddress As String = ""
      Public Property PrefixLength As String = ""

      Public Property IsAuto() As Boolean
         Get
            Return CDataModelCopy.IsOn(AutoInfo)
         End Get
         Set(ByVal value As Boolean)
            AutoInfo = CDataModelCopy.OnText(value)
         End Set
      End Property
   End Class

End Namespace
