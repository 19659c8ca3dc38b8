' Stand-in for the host library DRADEVIO.bt.psa.v2.Library.DeviceImportLib (import from an old device): Constant.Fixed.ELimitListSelect.
Namespace DRADEVIO.bt.psa.v2.Library.DeviceImportLib.Constant.Fixed

   ''' <summary>
   ''' Where the plug-in puts the speed dials: from the top (Empty) or from the selected row on (Selected), which it does when they fit in the empty rows there.
   ''' </summary>
   Public Enum ELimitListSelect
      Empty
      Selected
   End Enum

End Namespace
