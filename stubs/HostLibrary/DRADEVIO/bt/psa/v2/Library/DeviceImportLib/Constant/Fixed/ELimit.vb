' Stand-in for the host library DRADEVIO.bt.psa.v2.Library.DeviceImportLib (import from an old device): Constant.Fixed.ELimit.
Namespace DRADEVIO.bt.psa.v2.Library.DeviceImportLib.Constant.Fixed

   ''' <summary>
   ''' How the number of entries is limited: by the empty rows of the list (LimitListStartRowCount) or at LimitMaxRowCount (LimitListMaxRowCount).
   ''' </summary>
   Public Enum ELimit
      LimitListStartRowCount
      LimitListMaxRowCount
   End Enum

End Namespace
