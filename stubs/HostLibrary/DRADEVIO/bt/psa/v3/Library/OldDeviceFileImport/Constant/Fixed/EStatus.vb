' Stand-in for the host library DRADEVIO.bt.psa.v3.Library.OldDeviceFileImport (import from an old device's file): Constant.Fixed.EStatus.
Namespace DRADEVIO.bt.psa.v3.Library.OldDeviceFileImport.Constant.Fixed

   ''' <summary>
   ''' The outcome of the import: OK, NG (the file cannot be read), DoNothing (no file chosen).
   ''' </summary>
   Public Enum EStatus
      OK
      NG
      DoNothing
   End Enum

End Namespace
