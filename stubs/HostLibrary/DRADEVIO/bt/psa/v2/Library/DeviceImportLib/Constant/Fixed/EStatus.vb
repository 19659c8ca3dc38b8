' Stand-in for the host library DRADEVIO.bt.psa.v2.Library.DeviceImportLib (import from an old device): Constant.Fixed.EStatus.
Namespace DRADEVIO.bt.psa.v2.Library.DeviceImportLib.Constant.Fixed

   ''' <summary>
   ''' The outcome of the import: NoError, NoData (the user cancelled), ErrorUnexpected (the device does not answer).
   ''' </summary>
   Public Enum EStatus
      NoError
      NoData
      ErrorUnexpected
   End Enum

End Namespace
