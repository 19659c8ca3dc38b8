' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CAuthenticationServerInfo.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter

   ''' <summary>Device.UserAuth.Parameter.CAuthenticationServerInfo</summary>
   <Serializable()>
   Public Class CAuthenticationServerInfo

      Public Property ActiveDirectoryInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CAuthenticationServerInfo.CActiveDirectoryInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CAuthenticationServerInfo.CActiveDirectoryInfo()
      Public Function Copy() As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CAuthenticationServerInfo
         Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.DeepCopy(Me)
      End Function

      Public Property EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag
      Public Property Entry As String = ""
      Public Property Index As String = ""
      Public Function IsDefault(ByVal arg1 As Object) As Boolean
         Throw New NotImplementedException()
      End Function

      Public Property IsDeleted As Boolean
      Public Function IsEdited() As Boolean
         Throw New NotImplementedException()
      End Function

      Public Function IsEntry() As Boolean
         Throw New NotImplementedException()
      End Function

      Public Property IsEntryInfo As Boolean
      Public Function IsExist() As Boolean
         Throw New NotImplementedException()
      End Function

      Public Property LdapServerInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CAuthenticationServerInfo.CLdapServerInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CAuthenticationServerInfo.CLdapServerInfo()
      Public Property NdsInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CAuthenticationServerInfo.CNdsInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CAuthenticationServerInfo.CNdsInfo()
      Public Property NtlmInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CAuthenticationServerInfo.CNtlmInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CAuthenticationServerInfo.CNtlmInfo()
      Public Property ServerName As String = ""
      Public Property ServerType As String = ""
      Public Sub SetDefault()
         Throw New NotImplementedException()
      End Sub

      Public Function WhatIsMyServerType() As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.AuthServerType
         Throw New NotImplementedException()
      End Function


      ''' <summary>‹UserAuth.Parameter.CAuthenticationServerInfo.ActiveDirectoryInfo›</summary>
      <Serializable()>
      Public Class CActiveDirectoryInfo

         Public Property ActiveDirectoryDomain As String = ""
      End Class

      ''' <summary>‹UserAuth.Parameter.CAuthenticationServerInfo.LdapServerInfo›</summary>
      <Serializable()>
      Public Class CLdapServerInfo

         Public Property AuthenticationMethod As String = ""
         Public Property PortNo As String = ""
         Public Property SearchAttribute As String = ""
         Public Property SearchBase As String = ""
         Public Property ServerAddress As String = ""
         Public Property SslOn As String = ""
         Public Property SslPortNo As String = ""
         Public Property TimeOut As String = ""
      End Class

      ''' <summary>‹UserAuth.Parameter.CAuthenticationServerInfo.NdsInfo›</summary>
      <Serializable()>
      Public Class CNdsInfo

         Public Property NdsContext As String = ""
         Public Property NdsTree As String = ""
      End Class

      ''' <summary>‹UserAuth.Parameter.CAuthenticationServerInfo.NtlmInfo›</summary>
      <Serializable()>
      Public Class CNtlmInfo

         Public Property NtlmDomain As String = ""
      End Class
   End Class

End Namespace
