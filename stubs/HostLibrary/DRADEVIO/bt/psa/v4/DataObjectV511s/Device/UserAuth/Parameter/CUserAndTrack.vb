' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CUserAndTrack.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter

   <Serializable()>
   Public Class CUserAndTrack
      Inherits CDataObject

      Public Property ColorManage As String = ""
   End Class

End Namespace
