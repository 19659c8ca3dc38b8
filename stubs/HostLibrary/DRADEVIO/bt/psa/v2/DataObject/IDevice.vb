' Stand-in for the host library DRADEVIO.bt.psa.v2.DataObject (v2.0 device data model): IDevice.
Namespace DRADEVIO.bt.psa.v2.DataObject

   ''' <summary>
   ''' Marks a device object of any data format version, so that the host can take one device in
   ''' every format as one array (ConvertToAllDataFormat).
   ''' </summary>
   Public Interface IDevice
   End Interface

End Namespace
