' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CLdap.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network

   <Serializable()>
   Public Class CLdap
      Inherits CDataObject

      Public Property DefaultServer As String = ""
      Public Property IsEnable As Boolean
      Public Property ServerList As New CServerList()

      ''' <summary>The ServerList part of CLdap.</summary>
      <Serializable()>
      Public Class CServerList
         Inherits CDataList(Of Device.AdminSetting.Network.Parameter.CLdapServer)
      End Class
   End Class

End Namespace
