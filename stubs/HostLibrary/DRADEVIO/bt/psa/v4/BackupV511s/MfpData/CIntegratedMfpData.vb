' Stand-in for the host library DRADEVIO.bt.psa.v4.BackupV511s (encrypted device files): MfpData.CIntegratedMfpData.
Namespace DRADEVIO.bt.psa.v4.BackupV511s.MfpData

   ''' <summary>
   ''' The settings of one device in a file.
   ''' </summary>
   <Serializable()> _
   Public Class CIntegratedMfpData

      Public Property Device As DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice

   End Class

End Namespace
