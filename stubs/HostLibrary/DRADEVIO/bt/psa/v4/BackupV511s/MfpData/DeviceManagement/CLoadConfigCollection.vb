' Stand-in for the host library DRADEVIO.bt.psa.v4.BackupV511s (encrypted device files): MfpData.DeviceManagement.CLoadConfigCollection.
Namespace DRADEVIO.bt.psa.v4.BackupV511s.MfpData.DeviceManagement

   <Serializable()> _
   Public Class CLoadConfigCollection
      Inherits List(Of CLoadConfig)

   End Class

End Namespace
