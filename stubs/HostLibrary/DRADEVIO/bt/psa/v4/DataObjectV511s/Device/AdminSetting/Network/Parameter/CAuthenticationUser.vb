' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CAuthenticationUser.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   <Serializable()>
   Public Class CAuthenticationUser
      Inherits CDataObject

      Public Property Index As String = ""
      Public Property DomainName As String = ""
      Public Property IsPasswordEnable As Boolean
      Public Property Password As String = ""
      Public Property User As String = ""
   End Class

End Namespace
