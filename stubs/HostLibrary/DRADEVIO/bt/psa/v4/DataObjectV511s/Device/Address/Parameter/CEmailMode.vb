' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CEmailMode.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter

   <Serializable()>
   Public Class CEmailMode
      Inherits CDataObject

      Public Property ToInfo As String = ""
   End Class

End Namespace
