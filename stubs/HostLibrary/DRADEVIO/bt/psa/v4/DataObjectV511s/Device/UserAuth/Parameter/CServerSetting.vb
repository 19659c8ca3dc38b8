' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CServerSetting.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter

   <Serializable()>
   Public Class CServerSetting
      Inherits CDataObject

      Public Property ActiveDirectoryTicket As New CActiveDirectoryTicket()
      Public Property AuthenticationServerInfoList As New Device.UserAuth.Parameter.CAuthenticationServerInfoList()
      Public Property DefaultServer As String = ""
      Public Property DefaultServerModifyFlag As Boolean
      Public Property FunctionLimit As New Device.UserAuth.Parameter.CFunctionLimit()
      Public Property NtlmDomain As String = ""

      ''' <summary>The number of the default server (DefaultServer); 0 when none is set.</summary>
      Public Function DefaultServerNumber() As Integer
         Dim intNumber As Integer
         Integer.TryParse(DefaultServer, intNumber)
         Return intNumber
      End Function

      ''' <summary>The ActiveDirectoryTicket part of CServerSetting.</summary>
      <Serializable()>
      Public Class CActiveDirectoryTicket
         Inherits CDataObject

         Public Property ReusableTime As String = ""
      End Class
   End Class

End Namespace
