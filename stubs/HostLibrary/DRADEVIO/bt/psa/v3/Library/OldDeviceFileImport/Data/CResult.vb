' Stand-in for the host library DRADEVIO.bt.psa.v3.Library.OldDeviceFileImport (import from an old device's file): Data.CResult.
Namespace DRADEVIO.bt.psa.v3.Library.OldDeviceFileImport.Data

   ''' <summary>
   ''' The entries read from the old device's file, as a v2.0 device.
   ''' </summary>
   Public Class CResult
      Public Property Status As Constant.Fixed.EStatus = Constant.Fixed.EStatus.DoNothing
      Public Property LimitListSelect As Constant.Fixed.ELimitListSelect
      Public Property DataObject As DRADEVIO.bt.psa.v2.DataObject.CDevice = New DRADEVIO.bt.psa.v2.DataObject.CDevice
   End Class

End Namespace
