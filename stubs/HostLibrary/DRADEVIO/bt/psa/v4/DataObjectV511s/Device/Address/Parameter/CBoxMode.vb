' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CBoxMode.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter

   <Serializable()>
   Public Class CBoxMode
      Inherits CDataObject

      Public Property BoxID As String = ""
      Public Property Name As String = ""
   End Class

End Namespace
