' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CWinsServer.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   <Serializable()>
   Public Class CWinsServer
      Inherits CDataObject

      Public Property Index As String = ""
      Public Property IpAddress As String = ""
      Public Property Priority As String = ""
   End Class

End Namespace
