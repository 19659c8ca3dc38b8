' Stand-in for the host library DRADEVIO.bt.psa.v2.Library.FileImportLib (the host's file import): Constant.Fixed.EStatus.
Namespace DRADEVIO.bt.psa.v2.Library.FileImportLib.Constant.Fixed

   ''' <summary>
   ''' The state of a file import after the host has read the chosen file. The plug-in hands the
   ''' result on to FileImportLibV40 (CResult.SetV3DataObject), whose status codes share these
   ''' numbers: Success (the file was read; its entries are still to be taken) is
   ''' FileImportLibV40 FAILED/ERROR, FileDataTable (a whole v2.0 data object was read) is
   ''' FileImportLibV40 SUCCESS, Cancel is CANCEL.
   ''' </summary>
   Public Enum EStatus
      FileDataTable = 0
      Success = 1
      Cancel = 2
      ''' <summary>The request carried no version key to check the file against.</summary>
      CheckVersionWithFirmwareNothing = 11
   End Enum

End Namespace
