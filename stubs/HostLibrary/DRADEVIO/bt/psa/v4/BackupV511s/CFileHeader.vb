' Stand-in for the host library DRADEVIO.bt.psa.v4.BackupV511s (encrypted device files): CFileHeader.
Namespace DRADEVIO.bt.psa.v4.BackupV511s

   ''' <summary>
   ''' The header of a device file: the version of the file format it was written in.
   ''' </summary>
   <Serializable()> _
   Public Class CFileHeader

      Public Property FileFormatVersion As String = CBackupDataFactory.FILE_FORMAT_VERSION

   End Class

End Namespace
