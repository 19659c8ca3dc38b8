' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CCommunity.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   <Serializable()>
   Public Class CCommunity
      Inherits CDataObject

      Public Property AccessRight As String = ""
      Public Property CommunityName As String = ""
      Public Property Index As String = ""
   End Class

End Namespace
