' Stand-in for the host library DRADEVIO.bt.psa.v2.Library.DeviceImportLib (import from an old device): Constant.Fixed.EImportItem.
Namespace DRADEVIO.bt.psa.v2.Library.DeviceImportLib.Constant.Fixed

   ''' <summary>
   ''' What the import brings in.
   ''' </summary>
   Public Enum EImportItem
      Abbr
      Track
   End Enum

End Namespace
