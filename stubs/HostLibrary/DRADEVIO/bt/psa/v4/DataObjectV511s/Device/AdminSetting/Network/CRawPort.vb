' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CRawPort.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network

   ''' <summary>Device.AdminSetting.Network.CRawPort</summary>
   <Serializable()>
   Public Class CRawPort
      Inherits Global.System.Collections.Generic.List(Of Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CRawPort.CCRawPortItem)

      Public Function GetItemByIndex(ByVal arg1 As String) As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CRawPort.CCRawPortItem
         Throw New NotImplementedException()
      End Function

      Public Property PortSettingList As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CRawPort.CPortSettingList = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CRawPort.CPortSettingList()

      ''' <summary>‹CRawPort.GetItemByIndex›</summary>
      <Serializable()>
      Public Class CCRawPortItem

         Public Property IsEnable As Boolean
         Public Property PortNo As String = ""
      End Class

      ''' <summary>‹CRawPort.PortSettingList›</summary>
      <Serializable()>
      Public Class CPortSettingList
         Inherits Global.System.Collections.Generic.List(Of Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CPortSetting)

      End Class
   End Class

End Namespace
