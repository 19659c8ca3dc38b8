' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CPServer.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   <Serializable()>
   Public Class CPServer
      Inherits CDataObject

      Public Property Index As String = ""
      Public Property Context As String = ""
      Public Property FileServer As String = ""
      Public Property IsPasswordEnable As Boolean
      Public Property Mode As String = ""
      Public Property Name As String = ""
      Public Property Password As String = ""
      Public Property QueueScanRate As String = ""
      Public Property Tree As String = ""
   End Class

End Namespace
