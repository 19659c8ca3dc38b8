' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CCommunityList.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   ''' <summary>Device.AdminSetting.Network.Parameter.CCommunityList</summary>
   <Serializable()>
   Public Class CCommunityList
      Inherits Global.System.Collections.Generic.List(Of Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CCommunity)

      Public Function GetItemByAccessRight(ByVal arg1 As String) As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CCommunity
         Throw New NotImplementedException()
      End Function

   End Class

End Namespace
