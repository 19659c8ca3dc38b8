' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CFaxMode.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter

   <Serializable()>
   Public Class CFaxMode
      Inherits CDataObject

      Public Property PhoneNumber As String = ""
   End Class

End Namespace
