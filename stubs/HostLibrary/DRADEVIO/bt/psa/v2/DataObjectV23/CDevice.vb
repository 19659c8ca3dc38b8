' Stand-in for the host library DRADEVIO.bt.psa.v2.DataObjectV23 (device data model, format v2.3): CDevice.
Namespace DRADEVIO.bt.psa.v2.DataObjectV23

   ''' <summary>
   ''' One device in the v2.3 data format: the address book, the departments (tracks) and the
   ''' users, as the converters carry them between formats.
   ''' </summary>
   <Serializable()> _
   Public Class CDevice
      Implements DRADEVIO.bt.psa.v2.DataObject.IDevice

      ''' <summary>
      ''' Names this data format; files and the clipboard keep devices and lists under it.
      ''' </summary>
      Public Const VERSION_KEY As String = "V2.3"

      ''' <summary>
      ''' The data as read from the device or the file.
      ''' </summary>
      Public Property DeviceDataB02 As Device.CDeviceData = New Device.CDeviceData

      Public Function Key() As String
         Return VERSION_KEY
      End Function

   End Class

End Namespace
