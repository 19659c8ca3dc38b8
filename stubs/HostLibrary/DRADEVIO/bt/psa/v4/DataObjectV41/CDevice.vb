' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV41 (device data model, format v4.1): CDevice.
Namespace DRADEVIO.bt.psa.v4.DataObjectV41

   ''' <summary>
   ''' One device in the v4.1 data format: the address book, the departments (tracks) and the
   ''' users, as the converters carry them between formats.
   ''' </summary>
   <Serializable()> _
   Public Class CDevice
      Implements DRADEVIO.bt.psa.v2.DataObject.IDevice

      ''' <summary>
      ''' Names this data format; files and the clipboard keep devices and lists under it.
      ''' </summary>
      Public Const VERSION_KEY As String = "V4.1"

      ''' <summary>
      ''' The data as read from the device or the file.
      ''' </summary>
      Public Property DeviceDataB02 As Device.CDeviceData = New Device.CDeviceData

      Public Function Key() As String
         Return VERSION_KEY
      End Function

   End Class

End Namespace
