' Stand-in for the host library DRADEVIO.bt.psa.v4.BackupV511s (encrypted device files): MfpData.CMfpData.
Namespace DRADEVIO.bt.psa.v4.BackupV511s.MfpData

   ''' <summary>
   ''' One device in a file: the host's information on it and its settings.
   ''' </summary>
   <Serializable()> _
   Public Class CMfpData

      Public Property DeviceManagement As New DeviceManagement.CBackupDeviceManagementInfo
      Public Property IntegratedMfpData As New CIntegratedMfpData

   End Class

End Namespace
