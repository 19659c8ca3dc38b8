' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CDeviceBox.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device

   ''' <summary>Device.CDeviceBox</summary>
   <Serializable()>
   Public Class CDeviceBox

      Public Function Copy() As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceBox
         Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.DeepCopy(Me)
      End Function

      Public Property UserBoxList As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Box.CUserBoxList = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Box.CUserBoxList()
   End Class

End Namespace
