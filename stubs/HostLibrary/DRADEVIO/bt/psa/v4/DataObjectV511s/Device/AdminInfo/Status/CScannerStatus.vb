' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CScannerStatus.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminInfo.Status

   ''' <summary>Device.AdminInfo.Status.CScannerStatus</summary>
   <Serializable()>
   Public Class CScannerStatus


      <Serializable()>
      Public Enum EDevicePrinterStatus
         JamIam = 0
         Normal = 1
         Offline = 2
         PaperProblem = 3
         Processing = 4
         ServiceCall = 5
         ToshibaJam = 6
         Unknown = 7
      End Enum

      <Serializable()>
      Public Enum EDeviceScannerStatus
         JamIam = 0
         Normal = 1
         Offline = 2
         PaperProblem = 3
         Processing = 4
         ServiceCall = 5
         ToshibaJam = 6
         Unknown = 7
      End Enum

      <Serializable()>
      Public Enum EDeviceStatusInfo
         [Error] = 0
         Normal = 1
         Warning = 2
      End Enum
   End Class

End Namespace
