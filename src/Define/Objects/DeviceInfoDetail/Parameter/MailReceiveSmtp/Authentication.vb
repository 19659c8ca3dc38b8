' Describes SMTP authentication settings. CAuthentication holds a type item, a settings list and a
' CAuthenticationMethod. CAuthenticationMethod holds one parameter item for each of the LOGIN,
' PLAIN, CRAM-MD5 and DIGEST-MD5 mechanisms. Copying a CAuthentication calls Copy on its two
' nested objects, which reaches CAuthenticationMethod.Copy, and that assigns its four items
' directly. Equals follows the same path, comparing the type item, then the list, then the method
' object, and returns False at the first mismatch.
Namespace Define.Objects.DeviceInfoDetail.Parameter.MailReceiveSmtp
    ''' <summary>
    ''' 認証設定
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CAuthentication
        ''' <summary>
        ''' 種別
        ''' </summary>
        ''' <remarks></remarks>
        Private myType As New Defines.Parameter.CDefineItem()
        ''' <summary>
        ''' Type is a reserved word in Visual Basic, so the property name is escaped with brackets.
        ''' After a dot it can still be written as .Type, as Copy and Equals below do.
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
        Private mySmtpAuthSettingList As New CSmtpAuthSettingList()
        ''' <summary>
        ''' This is a nested object. Copy gives the new CAuthentication the result of
        ''' CSmtpAuthSettingList.Copy instead of this instance.
        ''' </summary>
        Public Property SmtpAuthSettingList() As CSmtpAuthSettingList
            Get
                Return mySmtpAuthSettingList
            End Get
            Set(ByVal value As CSmtpAuthSettingList)
                mySmtpAuthSettingList = value
            End Set
        End Property
        ''' <summary>
        ''' 認証方式
        ''' </summary>
        ''' <remarks></remarks>
        Private myAuthenticationMethod As New CAuthenticationMethod()
        ''' <summary>
        ''' This nested object's Copy and Equals are defined in CAuthenticationMethod further down
        ''' in this file.
        ''' </summary>
        Public Property AuthenticationMethod() As CAuthenticationMethod
            Get
                Return myAuthenticationMethod
            End Get
            Set(ByVal value As CAuthenticationMethod)
                myAuthenticationMethod = value
            End Set
        End Property
        ''' <summary>
        ''' コピー
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Copy() As CAuthentication
            Dim objNewInfo As CAuthentication = New CAuthentication
            With objNewInfo
                ' The bracketed [Type] reads this instance's item, while .Type is the new object's
                ' property inside the With block.
                .Type = [Type]
                .SmtpAuthSettingList = SmtpAuthSettingList.Copy()
                .AuthenticationMethod = AuthenticationMethod.Copy()
            End With
            Return objNewInfo
        End Function
        ''' <summary>
        ''' 比較
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Equals(ByVal objInfo As CAuthentication) As Boolean
            With objInfo
                ' objInfo must not be Nothing. The type item is compared first, so two objects
                ' with different type items return False without comparing the list or the method
                ' object.
                If Not [Type].Equals(.Type) Then
                    Return False
                End If
                If Not SmtpAuthSettingList.Equals(.SmtpAuthSettingList) Then
                    Return False
                End If
                ' This delegates to CAuthenticationMethod.Equals, which checks the LOGIN, PLAIN,
                ' CRAM-MD5 and DIGEST-MD5 items in that order.
                If Not AuthenticationMethod.Equals(.AuthenticationMethod) Then
                    Return False
                End If
            End With
            Return True
        End Function
    End Class
    ''' <summary>
    ''' 認証方式
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CAuthenticationMethod
        ''' <summary>
        ''' LOGIN
        ''' </summary>
        ''' <remarks></remarks>
        Private myLogin As New Defines.Parameter.CDefineItem()
        Public Property Login() As Defines.Parameter.CDefineItem
            Get
                Return myLogin
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myLogin = value
            End Set
        End Property
        ''' <summary>
        ''' PLAIN
        ''' </summary>
        ''' <remarks></remarks>
        Private myPlain As New Defines.Parameter.CDefineItem()
        Public Property Plain() As Defines.Parameter.CDefineItem
            Get
                Return myPlain
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myPlain = value
            End Set
        End Property
        ''' <summary>
        ''' CRAM-MD5
        ''' </summary>
        ''' <remarks></remarks>
        Private myCramMd5 As New Defines.Parameter.CDefineItem()
        Public Property CramMd5() As Defines.Parameter.CDefineItem
            Get
                Return myCramMd5
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myCramMd5 = value
            End Set
        End Property
        ''' <summary>
        ''' DIGEST-MD5
        ''' </summary>
        ''' <remarks></remarks>
        Private myDigestMd5 As New Defines.Parameter.CDefineItem()
        Public Property DigestMd5() As Defines.Parameter.CDefineItem
            Get
                Return myDigestMd5
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myDigestMd5 = value
            End Set
        End Property
        ''' <summary>
        ''' コピー
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Copy() As CAuthenticationMethod
            ' All four items are assigned without a Copy call, because this class has no nested
            ' objects.
            Dim objNewInfo As CAuthenticationMethod = New CAuthenticationMethod
            With objNewInfo
                .Login = Login
                .Plain = Plain
                .CramMd5 = CramMd5
                .DigestMd5 = DigestMd5
            End With
            Return objNewInfo
        End Function
        ''' <summary>
        ''' 比較
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Equals(ByVal objInfo As CAuthenticationMethod) As Boolean
            With objInfo
                ' Example: two objects that match on LOGIN and PLAIN but differ on CRAM-MD5 return
                ' False at the third check, and DIGEST-MD5 is never compared.
                If Not Login.Equals(.Login) Then
                    Return False
                End If
                If Not Plain.Equals(.Plain) Then
                    Return False
                End If
                If Not CramMd5.Equals(.CramMd5) Then
                    Return False
                End If
                If Not DigestMd5.Equals(.DigestMd5) Then
                    Return False
                End If
            End With
            Return True
        End Function
    End Class
End Namespace
