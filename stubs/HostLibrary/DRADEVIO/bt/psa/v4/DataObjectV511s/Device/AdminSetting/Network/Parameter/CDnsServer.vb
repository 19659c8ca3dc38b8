' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CDnsServer.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   <Serializable()>
   Public Class CDnsServer
      Inherits CDataObject

      Public Property IpAddress As String = ""
      Public Property Priority As String = ""
   End Class

End Namespace
