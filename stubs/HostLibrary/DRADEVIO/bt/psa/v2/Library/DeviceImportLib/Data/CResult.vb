' Stand-in for the host library DRADEVIO.bt.psa.v2.Library.DeviceImportLib (import from an old device): Data.CResult.
Namespace DRADEVIO.bt.psa.v2.Library.DeviceImportLib.Data

   ''' <summary>
   ''' The entries read from the old device, as a v2.0 device.
   ''' </summary>
   Public Class CResult
      Public Property Status As Constant.Fixed.EStatus = Constant.Fixed.EStatus.NoData
      Public Property LimitListSelect As Constant.Fixed.ELimitListSelect
      Public Property DataObject As DRADEVIO.bt.psa.v2.DataObject.CDevice = New DRADEVIO.bt.psa.v2.DataObject.CDevice
   End Class

End Namespace
