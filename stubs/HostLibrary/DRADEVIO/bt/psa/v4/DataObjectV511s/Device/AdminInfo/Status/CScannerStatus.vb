' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CScannerStatus.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminInfo.Status

   <Serializable()>
   Public Class CScannerStatus

      Public Enum EDeviceScannerStatus
         Unknown = 0
         Normal = 1
         Processing = 2
         Offline = 3
         PaperProblem = 4
         JamIam = 5
         ToshibaJam = 6
         ServiceCall = 7
      End Enum
   End Class

End Namespace
