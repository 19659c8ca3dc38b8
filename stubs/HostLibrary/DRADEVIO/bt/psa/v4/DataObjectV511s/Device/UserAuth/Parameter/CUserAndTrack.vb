' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CUserAndTrack.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter

   ''' <summary>Device.UserAuth.Parameter.CUserAndTrack</summary>
   <Serializable()>
   Public Class CUserAndTrack

      Public Property ColorManage As String = ""
   End Class

End Namespace
