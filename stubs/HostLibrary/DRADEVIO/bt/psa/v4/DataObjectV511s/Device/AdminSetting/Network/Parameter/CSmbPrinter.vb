' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CSmbPrinter.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   <Serializable()>
   Public Class CSmbPrinter
      Inherits CDataObject

      Public Property Index As String = ""
      Public Property Name As String = ""
   End Class

End Namespace
