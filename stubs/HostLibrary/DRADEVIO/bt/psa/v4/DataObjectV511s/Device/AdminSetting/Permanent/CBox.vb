' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CBox.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent

   <Serializable()>
   Public Class CBox
      Inherits CDataObject

      Public Property UsbList As New Device.AdminSetting.Permanent.Parameter.CUsbList()
   End Class

End Namespace
