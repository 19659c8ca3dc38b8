' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CMailSendAuthentication.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   <Serializable()>
   Public Class CMailSendAuthentication
      Inherits CDataObject

      Public Property PopBeforeSmtpSetting As String = ""
      Public Property SmtpAuthSetting As New CSmtpAuthSetting()
      Public Property Type As String = ""

      ''' <summary>The SmtpAuthSetting part of CMailSendAuthentication.</summary>
      <Serializable()>
      Public Class CSmtpAuthSetting
         Inherits CDataObject

         Public Property IsPasswordEnable As Boolean
         Public Property Password As String = ""
         Public Property Realm As String = ""
         Public Property User As String = ""
      End Class
   End Class

End Namespace
