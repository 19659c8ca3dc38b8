' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CPrinterUri.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   <Serializable()>
   Public Class CPrinterUri
      Inherits CDataObject

      Public Property Index As String = ""
      Public Property Uri As String = ""
   End Class

End Namespace
