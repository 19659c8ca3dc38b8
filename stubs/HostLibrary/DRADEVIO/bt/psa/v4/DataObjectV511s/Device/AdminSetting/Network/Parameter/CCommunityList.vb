' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CCommunityList.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   ''' <summary>A list of CCommunity.</summary>
   <Serializable()>
   Public Class CCommunityList
      Inherits CDataList(Of Device.AdminSetting.Network.Parameter.CCommunity)

      ''' <summary>The first item whose AccessRight is the given value; Nothing when none is.</summary>
      Public Function GetItemByAccessRight(ByVal strAccessRight As String) As Device.AdminSetting.Network.Parameter.CCommunity
         For Each objItem As Device.AdminSetting.Network.Parameter.CCommunity In Me
            If objItem.AccessRight = strAccessRight Then Return objItem
         Next
         Return Nothing
      End Function
   End Class

End Namespace
