' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CServerSetting.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter

   ''' <summary>Device.UserAuth.Parameter.CServerSetting</summary>
   <Serializable()>
   Public Class CServerSetting

      Public Property ActiveDirectoryTicket As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CServerSetting.CActiveDirectoryTicket = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CServerSetting.CActiveDirectoryTicket()
      Public Property AuthenticationServerInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CAuthenticationServerInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CAuthenticationServerInfoList()
      Public Property DefaultServer As String = ""
      Public Property DefaultServerModifyFlag As Boolean
      Public Function DefaultServerNumber() As Integer
         Throw New NotImplementedException()
      End Function

      Public Property FunctionLimit As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CFunctionLimit = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CFunctionLimit()
      Public Property NtlmDomain As String = ""

      ''' <summary>‹CServerSetting.ActiveDirectoryTicket›</summary>
      <Serializable()>
      Public Class CActiveDirectoryTicket

         Public Property ReusableTime As String = ""
      End Class
   End Class

End Namespace
