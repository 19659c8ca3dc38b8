' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CTypeCounter.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter

   <Serializable()>
   Public Class CTypeCounter
      Inherits CDataObject

      Public Property Count As String = ""
      Public Property CounterType As String = ""
      Public Property SizeCode As String = ""
   End Class

End Namespace
