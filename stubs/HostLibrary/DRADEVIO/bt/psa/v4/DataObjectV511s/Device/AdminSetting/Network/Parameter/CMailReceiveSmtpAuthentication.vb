' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CMailReceiveSmtpAuthentication.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   ''' <summary>Device.AdminSetting.Network.Parameter.CMailReceiveSmtpAuthentication</summary>
   <Serializable()>
   Public Class CMailReceiveSmtpAuthentication

      Public Property AuthenticationMethod As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpAuthenticationMethod = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpAuthenticationMethod()
      Public Property AuthenticationType As String = ""
      Public Property SmtpAuthSettingList As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpAuthentication.CSmtpAuthSettingList = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpAuthentication.CSmtpAuthSettingList()

      ''' <summary>‹CMailReceiveSmtpAuthentication.SmtpAuthSettingList›</summary>
      <Serializable()>
      Public Class CSmtpAuthSettingList
         Inherits Global.System.Collections.Generic.List(Of Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpAuthSetting)

      End Class
   End Class

End Namespace
