' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CWinsServer.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   ''' <summary>Device.AdminSetting.Network.Parameter.CWinsServer</summary>
   <Serializable()>
   Public Class CWinsServer

      Public Property Index As String = ""
      Public Property IpAddress As String = ""
      Public Property Priority As String = ""
   End Class

End Namespace
