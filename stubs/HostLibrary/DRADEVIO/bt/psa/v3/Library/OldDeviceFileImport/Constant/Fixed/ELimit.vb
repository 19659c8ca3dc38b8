' Stand-in for the host library DRADEVIO.bt.psa.v3.Library.OldDeviceFileImport (import from an old device's file): Constant.Fixed.ELimit.
Namespace DRADEVIO.bt.psa.v3.Library.OldDeviceFileImport.Constant.Fixed

   ''' <summary>
   ''' How the number of entries is limited: at most ImportLimitSetting.LimitMaxRowCount.
   ''' </summary>
   Public Enum ELimit
      LimitMaxRowCount
   End Enum

End Namespace
