' Stand-in for the host library DRADEVIO.bt.psa.v3.Library.OldDeviceFileImport (import from an old device's file): Constant.Fixed.ELimitListSelect.
Namespace DRADEVIO.bt.psa.v3.Library.OldDeviceFileImport.Constant.Fixed

   ''' <summary>
   ''' Where the plug-in puts the speed dials: from the selected row on when they fit in the empty rows there (OverSelectRowCount), else from the top (NotOverSelectRowCount).
   ''' </summary>
   Public Enum ELimitListSelect
      NotOverSelectRowCount
      OverSelectRowCount
   End Enum

End Namespace
