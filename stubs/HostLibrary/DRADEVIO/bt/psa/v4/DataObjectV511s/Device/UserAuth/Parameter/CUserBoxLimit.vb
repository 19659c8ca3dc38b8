' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CUserBoxLimit.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter

   <Serializable()>
   Public Class CUserBoxLimit
      Inherits CDataObject

      Public Property IsLimitOn As Boolean
      Public Property Limit As String = ""
   End Class

End Namespace
