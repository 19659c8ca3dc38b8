' Stand-in for the host library DRADEVIO.bt.psa.v2.Library.FileImportLib (the host's file import): Constant.Fixed.ELimit.
Namespace DRADEVIO.bt.psa.v2.Library.FileImportLib.Constant.Fixed

   ''' <summary>
   ''' How many entries an import may bring: all of them, or only as many as
   ''' ImportLimitSetting.LimitMaxRowCount (the empty rows of the device).
   ''' </summary>
   Public Enum ELimit
      NoLimit = 0
      ONLY_EMPTY = 1
   End Enum

End Namespace
