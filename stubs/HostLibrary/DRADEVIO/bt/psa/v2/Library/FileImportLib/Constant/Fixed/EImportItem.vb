' Stand-in for the host library DRADEVIO.bt.psa.v2.Library.FileImportLib (the host's file import): Constant.Fixed.EImportItem.
Namespace DRADEVIO.bt.psa.v2.Library.FileImportLib.Constant.Fixed

   ''' <summary>
   ''' What a file import brings in.
   ''' </summary>
   Public Enum EImportItem
      ADDRESS
      Track
      Users_Devices
   End Enum

End Namespace
