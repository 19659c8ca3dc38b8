Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth.Parameter.AuthSetting
    ''' <summary>
    ''' Authentication Server class
    ''' </summary>
    Public Class CAuthenticationServerInfo
        ''' <summary>
        ''' List Index
        ''' </summary>
        Private myIndex As New CDefineItem
        ''' <summary>
        ''' Gets or sets List Index
        ''' </summary>
        Public Property Index() As CDefineItem
            Get
                Return myIndex
            End Get
            Set(ByVal value As CDefineItem)
                myIndex = value
            End Set
        End Property

        ''' <summary>
        ''' Entry
        ''' </summary>
        Private myEntry As New CDefineItem
        ''' <summary>
        ''' Gets or sets Entry
        ''' </summary>
        Public Property Entry() As CDefineItem
            Get
                Return myEntry
            End Get
            Set(ByVal value As CDefineItem)
                myEntry = value
            End Set
        End Property

        ''' <summary>
        ''' Server Name
        ''' </summary>
        Private myServerName As New CDefineItem
        ''' <summary>
        ''' Gets or sets Server Name
        ''' </summary>
        Public Property ServerName() As CDefineItem
            Get
                Return myServerName
            End Get
            Set(ByVal value As CDefineItem)
                myServerName = value
            End Set
        End Property

        ''' <summary>
        ''' Server Type
        ''' </summary>
        Private myServerType As New CDefineItem
        ''' <summary>
        ''' Gets or sets Server Type
        ''' </summary>
        Public Property ServerType() As CDefineItem
            Get
                Return myServerType
            End Get
            Set(ByVal value As CDefineItem)
                myServerType = value
            End Set
        End Property

        ''' <summary>
        ''' Active Directory
        ''' </summary>
        Private myActiveDirectoryInfo As New CActiveDirectoryInfo
        ''' <summary>
        ''' Gets or sets Active Directory
        ''' </summary>
        Public Property ActiveDirectoryInfo() As CActiveDirectoryInfo
            Get
                Return myActiveDirectoryInfo
            End Get
            Set(ByVal value As CActiveDirectoryInfo)
                ' Nothing is accepted here, but Copy and Equals then call into ActiveDirectoryInfo
                ' and throw a NullReferenceException. The same holds for NtlmInfo, NdsInfo and
                ' LdapServerInfo.
                myActiveDirectoryInfo = value
            End Set
        End Property

        ''' <summary>
        ''' Ntlm
        ''' </summary>
        Private myNtlmInfo As New CNtlmInfo
        ''' <summary>
        ''' Gets or sets Ntlm
        ''' </summary>
        Public Property NtlmInfo() As CNtlmInfo
            Get
                Return myNtlmInfo
            End Get
            Set(ByVal value As CNtlmInfo)
                myNtlmInfo = value
            End Set
        End Property

        ''' <summary>
        ''' Nds
        ''' </summary>
        Private myNdsInfo As New CNdsInfo
        ''' <summary>
        ''' Gets or sets Nds
        ''' </summary>
        Public Property NdsInfo() As CNdsInfo
            Get
                Return myNdsInfo
            End Get
            Set(ByVal value As CNdsInfo)
                myNdsInfo = value
            End Set
        End Property

        ''' <summary>
        ''' LDAP Server
        ''' </summary>
        Private myLdapServerInfo As New CLdapServerInfo
        ''' <summary>
        ''' Gets or sets LDAP Server
        ''' </summary>
        Public Property LdapServerInfo() As CLdapServerInfo
            Get
                Return myLdapServerInfo
            End Get
            Set(ByVal value As CLdapServerInfo)
                myLdapServerInfo = value
            End Set
        End Property

        ''' <summary>
        ''' Copy this CAuthenticationServerInfo to another Instance
        ''' </summary>
        ''' <returns>Instance of new CAuthenticationServerInfo copy from this</returns>
        Public Function Copy() As CAuthenticationServerInfo
            Dim objNew As New CAuthenticationServerInfo()
            With objNew
                ' The four CDefineItem fields are assigned as is, not through a Copy. The new
                ' object is separate, so replacing one of them leaves this instance unchanged.
                .Index = Index
                .Entry = Entry
                .ServerName = ServerName
                .ServerType = ServerType
                ' All four nested settings are copied whatever ServerType holds. The new object
                ' therefore keeps every nested block, not only the one matching its type.
                .ActiveDirectoryInfo = ActiveDirectoryInfo.Copy()
                .NtlmInfo = NtlmInfo.Copy()
                .NdsInfo = NdsInfo.Copy()
                .LdapServerInfo = LdapServerInfo.Copy()
            End With
            Return objNew
        End Function

        ''' <summary>
        ''' Compare information of 2 CAuthenticationServerInfo Instance
        ''' </summary>
        ''' <param name="objInfo">CAuthenticationServerInfo Instance</param>
        ''' <returns>
        ''' True: Equals with this instance
        ''' False: Not equal
        ''' </returns>
        Public Overloads Function Equals(ByVal objInfo As CAuthenticationServerInfo) As Boolean
            ' objInfo must not be Nothing. Checks run in declaration order, and the first mismatch
            ' returns False without looking at later fields.
            With objInfo
                If Not Me.Index.Equals(.Index) Then
                    Return False
                End If
                If Not Me.Entry.Equals(.Entry) Then
                    Return False
                End If
                If Not Me.ServerName.Equals(.ServerName) Then
                    Return False
                End If
                If Not Me.ServerType.Equals(.ServerType) Then
                    Return False
                End If
                ' The nested settings are compared regardless of ServerType. Two servers with the
                ' same Index, Entry, name and type that differ only in NdsInfo compare unequal.
                If Not Me.ActiveDirectoryInfo.Equals(.ActiveDirectoryInfo) Then
                    Return False
                End If
                If Not Me.NtlmInfo.Equals(.NtlmInfo) Then
                    Return False
                End If
                If Not Me.NdsInfo.Equals(.NdsInfo) Then
                    Return False
                End If
                ' Every field assigned in Copy is checked here. A field added to this class needs
                ' both a Copy line and a check, or copies will seem unchanged when they differ.
                If Not Me.LdapServerInfo.Equals(.LdapServerInfo) Then
                    Return False
                End If
            End With
            Return True
        End Function
    End Class
End Namespace
