' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CDeviceBox.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device

   <Serializable()>
   Public Class CDeviceBox
      Inherits CDataObject

      Public Property UserBoxList As New Device.Box.CUserBoxList()

      ''' <summary>A deep copy: it shares no object with this one.</summary>
      Public Function Copy() As CDeviceBox
         Return CDataModelCopy.DeepCopy(Me)
      End Function
   End Class

End Namespace
