' Holds mail-receive SMTP authentication settings as a type item plus two nested objects, a
' settings list and an authentication-method object. Copy assigns the type item directly and asks
' each nested object for its own copy. Equals compares the type item, then the list, then the
' method object, and stops at the first mismatch. The shape matches CAuthentication, but with the
' MailReceiveSmtp-prefixed nested types.
Namespace Define.Objects.DeviceInfoDetail.Parameter.MailReceiveSmtp
    ''' <summary>
    ''' MFP設定情報 Device Information - parameter - Mail Receive SMTP - Authenticationを格納したクラス
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CMailReceiveSmtpAuthentication
        ''' <summary>
        ''' 種別
        ''' </summary>
        ''' <remarks></remarks>
        Private myType As New Defines.Parameter.CDefineItem()
        ''' <summary>
        ''' The name is escaped with brackets because Type is a Visual Basic keyword. After a dot it
        ''' is written plainly as .Type.
        ''' </summary>
        Public Property [Type]() As Defines.Parameter.CDefineItem
            Get
                Return myType
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myType = value
            End Set
        End Property
        ''' <summary>
        ''' SMTP認証設定リスト
        ''' </summary>
        ''' <remarks></remarks>
        Private myMailReceiveSmtpAuthSettingList As New CMailReceiveSmtpAuthSettingList()
        ''' <summary>
        ''' Copy puts the result of CMailReceiveSmtpAuthSettingList.Copy on the new object rather
        ''' than this instance. Equals compares it second, after the type item.
        ''' </summary>
        Public Property MailReceiveSmtpAuthSettingList() As CMailReceiveSmtpAuthSettingList
            Get
                Return myMailReceiveSmtpAuthSettingList
            End Get
            Set(ByVal value As CMailReceiveSmtpAuthSettingList)
                myMailReceiveSmtpAuthSettingList = value
            End Set
        End Property
        ''' <summary>
        ''' 認証方式
        ''' </summary>
        ''' <remarks></remarks>
        Private myMailReceiveSmtpAuthenticationMethod As New CMailReceiveSmtpAuthenticationMethod()
        Public Property MailReceiveSmtpAuthenticationMethod() As CMailReceiveSmtpAuthenticationMethod
            Get
                Return myMailReceiveSmtpAuthenticationMethod
            End Get
            Set(ByVal value As CMailReceiveSmtpAuthenticationMethod)
                myMailReceiveSmtpAuthenticationMethod = value
            End Set
        End Property
        ''' <summary>
        ''' コピー
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Copy() As CMailReceiveSmtpAuthentication
            ' The default nested objects created by the field initializers are all replaced in the
            ' With block below.
            Dim objNewInfo As CMailReceiveSmtpAuthentication = New CMailReceiveSmtpAuthentication
            With objNewInfo
                .Type = [Type]
                .MailReceiveSmtpAuthSettingList = MailReceiveSmtpAuthSettingList.Copy()
                .MailReceiveSmtpAuthenticationMethod = MailReceiveSmtpAuthenticationMethod.Copy()
            End With
            Return objNewInfo
        End Function
        ''' <summary>
        ''' 比較
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Equals(ByVal objInfo As CMailReceiveSmtpAuthentication) As Boolean
            ' objInfo must not be Nothing, because the first dotted read would throw a
            ' NullReferenceException. Order of checks: type item, settings list, method object.
            With objInfo
                If Not [Type].Equals(.Type) Then
                    Return False
                End If
                If Not MailReceiveSmtpAuthSettingList.Equals(.MailReceiveSmtpAuthSettingList) Then
                    Return False
                End If
                If Not MailReceiveSmtpAuthenticationMethod.Equals(.MailReceiveSmtpAuthenticationMethod) Then
                    Return False
                End If
            End With
            Return True
        End Function
    End Class
End Namespace
