' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CNPrinter.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   <Serializable()>
   Public Class CNPrinter
      Inherits CDataObject

      Public Property Index As String = ""
      Public Property Name As String = ""
      Public Property Number As String = ""
   End Class

End Namespace
