' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CPidCardSuper.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth

   ''' <summary>Device.UserAuth.CPidCardSuper</summary>
   <Serializable()>
   Public Class CPidCardSuper


      <Serializable()>
      Public Enum ReadResultEnum
         ReadCardError = 0
      End Enum
   End Class

End Namespace
