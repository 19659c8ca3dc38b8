' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CLdap.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network

   ''' <summary>Device.AdminSetting.Network.CLdap</summary>
   <Serializable()>
   Public Class CLdap

      Public Property DefaultServer As String = ""
      Public Property IsEnable As Boolean
      Public Property ServerList As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CLdap.CServerList = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CLdap.CServerList()

      ''' <summary>‹CLdap.ServerList›</summary>
      <Serializable()>
      Public Class CServerList
         Inherits Global.System.Collections.Generic.List(Of Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CLdapServer)

      End Class
   End Class

End Namespace
