' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CSmbPrinter.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   ''' <summary>Device.AdminSetting.Network.Parameter.CSmbPrinter</summary>
   <Serializable()>
   Public Class CSmbPrinter

      Public Property Index As String = ""
      Public Property Name As String = ""
   End Class

End Namespace
