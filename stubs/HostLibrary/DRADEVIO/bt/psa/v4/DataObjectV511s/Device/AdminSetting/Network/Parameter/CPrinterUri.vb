' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CPrinterUri.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   ''' <summary>Device.AdminSetting.Network.Parameter.CPrinterUri</summary>
   <Serializable()>
   Public Class CPrinterUri

      Public Property Index As String = ""
      Public Property Uri As String = ""
   End Class

End Namespace
