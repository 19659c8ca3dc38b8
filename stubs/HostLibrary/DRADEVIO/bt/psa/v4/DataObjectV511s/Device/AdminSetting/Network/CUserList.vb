' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CUserList.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network

   ''' <summary>Device.AdminSetting.Network.CUserList</summary>
   <Serializable()>
   Public Class CUserList
      Inherits Global.System.Collections.Generic.List(Of Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CSnmpUser)

      Public Function GetItemByAccessType(ByVal arg1 As String) As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CSnmpUser
         Throw New NotImplementedException()
      End Function

      Public Function GetIndexByAccessTypeIndex(ByVal arg1 As String) As Integer
         Throw New NotImplementedException()
      End Function

   End Class

End Namespace
