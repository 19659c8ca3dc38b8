' Stand-in for the host library DRADEVIO.bt.psa.v4.BackupV511s (encrypted device files): CCommonBackupContainer.
Namespace DRADEVIO.bt.psa.v4.BackupV511s

   ''' <summary>
   ''' What a device file holds: its header and one entry per device.
   ''' </summary>
   <Serializable()> _
   Public Class CCommonBackupContainer

      Public Property FileHeader As New CFileHeader
      Public Property MfpDataList As New List(Of MfpData.CMfpData)

   End Class

End Namespace
