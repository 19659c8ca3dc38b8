' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CAuthenticationServerInfo.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter

   <Serializable()>
   Public Class CAuthenticationServerInfo
      Inherits CDataObject

      Public Property ActiveDirectoryInfo As New CActiveDirectoryInfo()
      Public Property EditFlag As Device.Common.CEnumDefine.EEditFlag
      Public Property Entry As String = Boolean.FalseString
      Public Property Index As String = ""
      Public Property LdapServerInfo As New CLdapServerInfo()
      Public Property NdsInfo As New CNdsInfo()
      Public Property NtlmInfo As New CNtlmInfo()
      Public Property ServerName As String = ""
      Public Property ServerType As String = ""

      ''' <summary>A deep copy: it shares no object with this one.</summary>
      Public Function Copy() As CAuthenticationServerInfo
         Return CDataModelCopy.DeepCopy(Me)
      End Function

      ''' <summary>True when this is the server the given default number names.</summary>
      Public Function IsDefault(ByVal objDefaultNumber As Object) As Boolean
         Return Index <> "" AndAlso Index = CStr(objDefaultNumber)
      End Function

      Public ReadOnly Property IsDeleted() As Boolean
         Get
            Return Device.Common.CEnumDefine.IsDeleteFlag(EditFlag)
         End Get
      End Property

      Public Function IsEdited() As Boolean
         Return Not Device.Common.CEnumDefine.IsUnchangedFlag(EditFlag)
      End Function

      ''' <summary>The registration the device reports (Entry).</summary>
      Public Property IsEntryInfo() As Boolean
         Get
            Return CDataModelCopy.IsOn(Entry)
         End Get
         Set(ByVal value As Boolean)
            Entry = CDataModelCopy.OnText(value)
         End Set
      End Property

      ''' <summary>True when the server is registered and its slot is not empty, deleted or in error.</summary>
      Public Function IsEntry() As Boolean
         Return IsExist() AndAlso Not Device.Common.CEnumDefine.IsErrorFlag(EditFlag)
      End Function

      ''' <summary>True when the server is registered (the device reports it, or it is added or changed) and its slot is not empty or deleted.</summary>
      Public Function IsExist() As Boolean
         Return (IsEntryInfo OrElse IsEdited()) AndAlso Not Device.Common.CEnumDefine.IsEmptyFlag(EditFlag)
      End Function

      ''' <summary>Clears the server back to the state of a new one; the index and the edit flag stay.</summary>
      Public Sub SetDefault()
         Dim objNew As New CAuthenticationServerInfo()
         Entry = objNew.Entry
         ServerName = objNew.ServerName
         ServerType = objNew.ServerType
         ActiveDirectoryInfo = objNew.ActiveDirectoryInfo
         LdapServerInfo = objNew.LdapServerInfo
         NdsInfo = objNew.NdsInfo
         NtlmInfo = objNew.NtlmInfo
      End Sub

      ''' <summary>The server type ServerType names; the plug-in names NTLM v1 "Ntlm".</summary>
      Public Function WhatIsMyServerType() As Device.Common.CEnumDefine.AuthServerType
         Dim result As Device.Common.CEnumDefine.AuthServerType
         If String.Equals(ServerType, "Ntlm", StringComparison.OrdinalIgnoreCase) Then Return Device.Common.CEnumDefine.AuthServerType.NTLMv1
         [Enum].TryParse(ServerType, True, result)
         Return result
      End Function

      ''' <summary>The ActiveDirectoryInfo part of CAuthenticationServerInfo.</summary>
      <Serializable()>
      Public Class CActiveDirectoryInfo
         Inherits CDataObject

         Public Property ActiveDirectoryDomain As String = ""
      End Class

      ''' <summary>The LdapServerInfo part of CAuthenticationServerInfo.</summary>
      <Serializable()>
      Public Class CLdapServerInfo
         Inherits CDataObject

         ''' <summary>Simple authentication, the first method of the LDAP server dialog's list, for a new server.</summary>
         Public Property AuthenticationMethod As String = "Simple"
         Public Property PortNo As String = ""
         Public Property SearchAttribute As String = ""
         Public Property SearchBase As String = ""
         Public Property ServerAddress As String = ""
         Public Property SslOn As String = ""
         Public Property SslPortNo As String = ""
         Public Property TimeOut As String = ""
      End Class

      ''' <summary>The NdsInfo part of CAuthenticationServerInfo.</summary>
      <Serializable()>
      Public Class CNdsInfo
         Inherits CDataObject

         Public Property NdsContext As String = ""
         Public Property NdsTree As String = ""
      End Class

      ''' <summary>The NtlmInfo part of CAuthenticationServerInfo.</summary>
      <Serializable()>
      Public Class CNtlmInfo
         Inherits CDataObject

         Public Property NtlmDomain As String = ""
      End Class
   End Class

End Namespace
