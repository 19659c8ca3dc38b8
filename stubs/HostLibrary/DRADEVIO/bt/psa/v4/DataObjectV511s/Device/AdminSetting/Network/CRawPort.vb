' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CRawPort.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network

   <Serializable()>
   Public Class CRawPort
      Inherits CDataObject

      Public Property PortSettingList As New CPortSettingList()

      ''' <summary>The first item whose Index is the given value; Nothing when none is.</summary>
      Public Function GetItemByIndex(ByVal strIndex As String) As Device.AdminSetting.Network.Parameter.CPortSetting
         For Each objItem As Device.AdminSetting.Network.Parameter.CPortSetting In PortSettingList
            If objItem.Index = strIndex Then Return objItem
         Next
         Return Nothing
      End Function

      ''' <summary>The PortSettingList part of CRawPort.</summary>
      <Serializable()>
      Public Class CPortSettingList
         Inherits CDataList(Of Device.AdminSetting.Network.Parameter.CPortSetting)
      End Class
   End Class

End Namespace
