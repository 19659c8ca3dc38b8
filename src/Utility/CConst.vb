' Extension and file-dialog filter for MFP backup files.
Namespace Utility
Public Class CConst
  Public Shared MFP_FILE_EXT As String = "bin"
  Public Shared MFP_FILE_FILTER As String = "MFP Backup File (*.bin)|*.bin"
End Class
End Namespace
