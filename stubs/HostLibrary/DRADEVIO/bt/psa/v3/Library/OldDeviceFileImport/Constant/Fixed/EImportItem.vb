' Stand-in for the host library DRADEVIO.bt.psa.v3.Library.OldDeviceFileImport (import from an old device's file): Constant.Fixed.EImportItem.
Namespace DRADEVIO.bt.psa.v3.Library.OldDeviceFileImport.Constant.Fixed

   ''' <summary>
   ''' What the import brings in.
   ''' </summary>
   Public Enum EImportItem
      Abbr
      Track
   End Enum

End Namespace
