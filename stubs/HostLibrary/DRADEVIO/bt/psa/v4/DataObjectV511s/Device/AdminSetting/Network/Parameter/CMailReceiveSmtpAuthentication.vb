' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CMailReceiveSmtpAuthentication.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   <Serializable()>
   Public Class CMailReceiveSmtpAuthentication
      Inherits CDataObject

      Public Property AuthenticationMethod As New Device.AdminSetting.Network.Parameter.CMailReceiveSmtpAuthenticationMethod()
      Public Property AuthenticationType As String = ""
      Public Property SmtpAuthSettingList As New CSmtpAuthSettingList()

      ''' <summary>The SmtpAuthSettingList part of CMailReceiveSmtpAuthentication.</summary>
      <Serializable()>
      Public Class CSmtpAuthSettingList
         Inherits CDataList(Of Device.AdminSetting.Network.Parameter.CMailReceiveSmtpAuthSetting)
      End Class
   End Class

End Namespace
