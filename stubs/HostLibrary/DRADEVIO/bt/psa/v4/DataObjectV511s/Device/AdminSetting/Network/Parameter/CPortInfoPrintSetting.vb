' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CPortInfoPrintSetting.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   <Serializable()>
   Public Class CPortInfoPrintSetting
      Inherits CDataObject

      Public Property Binding As String = ""
      Public Property Duplex As String = ""
      Public Property Enable As String = ""
      Public Property PrintNumber As String = ""
      Public Property Punch As String = ""
      Public Property Staple As String = ""
   End Class

End Namespace
