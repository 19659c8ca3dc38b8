' Stand-in for the host library DRADEVIO.bt.psa.v3.DataObjectV30 (device data model, format v3.0): CDevice.
Namespace DRADEVIO.bt.psa.v3.DataObjectV30

   ''' <summary>
   ''' One device in the v3.0 data format: the address book, the departments (tracks) and the
   ''' users, as the converters carry them between formats.
   ''' </summary>
   <Serializable()> _
   Public Class CDevice
      Implements DRADEVIO.bt.psa.v2.DataObject.IDevice

      ''' <summary>
      ''' Names this data format; files and the clipboard keep devices and lists under it.
      ''' </summary>
      Public Const VERSION_KEY As String = "V3.0"

      ''' <summary>
      ''' The data as read from the device or the file.
      ''' </summary>
      Public Property DeviceDataB02 As Device.CDeviceData = New Device.CDeviceData

      Public Function Key() As String
         Return VERSION_KEY
      End Function

   End Class

End Namespace
