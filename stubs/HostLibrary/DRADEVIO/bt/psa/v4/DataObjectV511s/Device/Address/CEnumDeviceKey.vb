' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CEnumDeviceKey.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address

   <Serializable()>
   Public Class CEnumDeviceKey

      Public Enum ListColumnItemNo
         ctAbbrEditFlag = 0
         ctAbbrNo = 1
         ctAbbrName = 2
         ctAbbrSendMode = 3
         ctAbbrPhoneNumber = 4
         ctAbbrWellUse = 5
         ctAbbrSearchKey = 6
      End Enum
   End Class

End Namespace
