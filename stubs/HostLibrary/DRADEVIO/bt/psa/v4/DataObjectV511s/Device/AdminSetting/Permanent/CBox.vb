' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CBox.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent

   ''' <summary>Device.AdminSetting.Permanent.CBox</summary>
   <Serializable()>
   Public Class CBox

      Public Property UsbList As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CUsbList = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CUsbList()
   End Class

End Namespace
