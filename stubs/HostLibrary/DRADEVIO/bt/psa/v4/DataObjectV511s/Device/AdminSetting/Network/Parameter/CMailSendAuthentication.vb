' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CMailSendAuthentication.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   ''' <summary>Device.AdminSetting.Network.Parameter.CMailSendAuthentication</summary>
   <Serializable()>
   Public Class CMailSendAuthentication

      Public Property PopBeforeSmtpSetting As String = ""
      Public Property SmtpAuthSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CMailSendAuthentication.CSmtpAuthSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CMailSendAuthentication.CSmtpAuthSetting()
      Public Property Type As String = ""

      ''' <summary>‹CMailSendAuthentication.SmtpAuthSetting›</summary>
      <Serializable()>
      Public Class CSmtpAuthSetting

         Public Property IsPasswordEnable As Boolean
         Public Property Password As String = ""
         Public Property Realm As String = ""
         Public Property User As String = ""
      End Class
   End Class

End Namespace
