' Validates one authentication-server entry read from a device against its UI definition. Index,
' Entry, ServerName and ServerType are checked first, in that order. The server type then selects
' which nested info block is checked, and only that block is examined. The first failure stores
' the failing item in ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO and returns False. The
' NTLM domain rule additionally sets ErrorStatus itself.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant.Fixed
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Validater
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Valid.Check

Namespace Define.Valid.UserAuth
''' <summary>
''' Exposes only a Shared overload of Valid, called without an instance, like the other validators
''' in this namespace.
''' </summary>
Public Class AuthenticationServerInfo
    Inherits CommonCheck

    '------------------------------------------------------------------------------
    '@Brief    Do Valid method
    '@Param    (Input) objCheckObject    Datam object used in actual device
    '@Param    (Input) objDefObject      Object of setting data by UI
    '@Return   True    : succeeded in validation
    '          False   : failed in validation
    '------------------------------------------------------------------------------
    Overloads Shared Function Valid(ByVal objCheckObject As DataObjectV511s.Device.UserAuth.Parameter.CAuthenticationServerInfo, _
                                    ByVal objDefObject As Objects.Auth.Parameter.AuthSetting.CAuthenticationServerInfo) As Boolean

        ' The common fields come first, so a bad Index or ServerName is reported before any
        ' type-specific problem.
        With objCheckObject
            If chkDefineItem(.Index, objDefObject.Index) = False Then
                ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO = AUTH_SETTING_AUTHENTICATION_SERVER_INFO.Index
                Return (False)
            End If

            If chkDefineItem(.Entry, objDefObject.Entry) = False Then
                ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO = AUTH_SETTING_AUTHENTICATION_SERVER_INFO.Entry
                Return (False)
            End If

            If chkDefineItem(.ServerName, objDefObject.ServerName) = False Then
                ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO = AUTH_SETTING_AUTHENTICATION_SERVER_INFO.ServerName
                Return (False)
            End If

            ' ServerType is validated before it drives the Select Case, so the branch chosen below
            ' depends on a value the definition accepted.
            If chkDefineItem(.ServerType, objDefObject.ServerType) = False Then
                ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO = AUTH_SETTING_AUTHENTICATION_SERVER_INFO.ServerType
                Return (False)
            End If

            ' Any ServerType value not named in a Case skips all nested checks, and the method
            ' returns True after the common fields alone.
            Select Case .ServerType

                Case "ActiveDirectory"
                    ' Only the domain is checked for Active Directory; the NTLM, NDS and LDAP
                    ' blocks are not examined on this path.
                    With .ActiveDirectoryInfo
                        If chkDefineItem(.ActiveDirectoryDomain, objDefObject.ActiveDirectoryInfo.ActiveDirectoryDomain) = False Then
                            ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO = AUTH_SETTING_AUTHENTICATION_SERVER_INFO.ActiveDirectoryInfo_ActiveDirectoryDomain
                            Return (False)
                        End If
                    End With

                ' Ntlm and Ntlmv2 share the NtlmInfo block and the same rules.
                Case "Ntlm", "Ntlmv2"
                    With .NtlmInfo
                        If chkDefineItem(.NtlmDomain, objDefObject.NtlmInfo.NtlmDomain) = False Then
                            ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO = AUTH_SETTING_AUTHENTICATION_SERVER_INFO.NtlmInfo_NtlmDomain
                            Return (False)
                        Else
                            ' This rule applies on top of the definition: a domain starting with
                            ' "*" is rejected, so "*CORP" fails while "CORP*" passes. Since
                            ' chkDefineItem accepted the value, ErrorStatus is set to
                            ' FormatPattern here.
                            If .NtlmDomain.Substring(0, 1) = "*" Then
                                ErrorStatus = ERR_STATUS.FormatPattern
                                ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO = AUTH_SETTING_AUTHENTICATION_SERVER_INFO.NtlmInfo_NtlmDomain
                                Return (False)
                            End If
                        End If
                    End With

                ' Both NDS variants check the tree before the context, so a bad tree is reported
                ' even when the context is also wrong.
                Case "Nds", "NdsOverTcpIp"
                    With .NdsInfo
                        If chkDefineItem(.NdsTree, objDefObject.NdsInfo.NdsTree) = False Then
                            ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO = AUTH_SETTING_AUTHENTICATION_SERVER_INFO.NdsInfo_NdsTree
                            Return (False)
                        End If
                        If chkDefineItem(.NdsContext, objDefObject.NdsInfo.NdsContext) = False Then
                            ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO = AUTH_SETTING_AUTHENTICATION_SERVER_INFO.NdsInfo_NdsContext
                            Return (False)
                        End If
                    End With

                ' LDAP checks eight fields in a fixed order: address, SSL flag, both port numbers,
                ' authentication method, timeout, search base and search attribute. The first
                ' rejected field is the one reported.
                Case "Ldap"
                    With .LdapServerInfo
                        If chkDefineItem(.ServerAddress, objDefObject.LdapServerInfo.ServerAddress) = False Then
                            ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO = AUTH_SETTING_AUTHENTICATION_SERVER_INFO.LdapServerInfo_ServerAddress
                            Return (False)
                        End If
                        ' PortNo and SslPortNo are both checked whatever SslOn holds, so each port
                        ' must satisfy its definition even if that port is not in use.
                        If chkDefineItem(.SslOn, objDefObject.LdapServerInfo.SslOn) = False Then
                            ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO = AUTH_SETTING_AUTHENTICATION_SERVER_INFO.LdapServerInfo_SslOn
                            Return (False)
                        End If
                        If chkDefineItem(.PortNo, objDefObject.LdapServerInfo.PortNo) = False Then
                            ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO = AUTH_SETTING_AUTHENTICATION_SERVER_INFO.LdapServerInfo_PortNo
                            Return (False)
                        End If
                        If chkDefineItem(.SslPortNo, objDefObject.LdapServerInfo.SslPortNo) = False Then
                            ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO = AUTH_SETTING_AUTHENTICATION_SERVER_INFO.LdapServerInfo_SslPortNo
                            Return (False)
                        End If
                        If chkDefineItem(.AuthenticationMethod, objDefObject.LdapServerInfo.AuthenticationMethod) = False Then
                            ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO = AUTH_SETTING_AUTHENTICATION_SERVER_INFO.LdapServerInfo_AuthenticationMethod
                            Return (False)
                        End If
                        If chkDefineItem(.TimeOut, objDefObject.LdapServerInfo.TimeOut) = False Then
                            ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO = AUTH_SETTING_AUTHENTICATION_SERVER_INFO.LdapServerInfo_TimeOut
                            Return (False)
                        End If
                        If chkDefineItem(.SearchBase, objDefObject.LdapServerInfo.SearchBase) = False Then
                            ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO = AUTH_SETTING_AUTHENTICATION_SERVER_INFO.LdapServerInfo_SearchBase
                            Return (False)
                        End If
                        If chkDefineItem(.SearchAttribute, objDefObject.LdapServerInfo.SearchAttribute) = False Then
                            ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO = AUTH_SETTING_AUTHENTICATION_SERVER_INFO.LdapServerInfo_SearchAttribute
                            Return (False)
                        End If
                    End With
            End Select

        End With

        ' Reached when the common fields and the selected type-specific block all passed, or when
        ' ServerType matched no Case.
        Return (True)

    End Function
End Class
End Namespace
