' Holds the settings of one LDAP server entry as parameter items plus three nested objects, and a
' list type that pairs an array-size item with one such server. Each property is a plain field
' behind a getter and setter, and each field starts with its own new instance, so a freshly built
' object can be copied or compared straight away. Copy builds a new object, asks the nested
' objects for their own copies and assigns the parameter items without a Copy call.
' CServerList.Copy reaches CServer.Copy in the same way. Equals walks the same members in the same
' order and returns False at the first one whose Equals fails.
Option Explicit On
Option Strict On
Namespace Define.Objects.DeviceInfoDetail.Parameter.Ldap
    ''' <summary>
    ''' Sixteen members in all: thirteen parameter items and three nested objects (verification
    ''' strength, default search condition, authentication user list). Copy and Equals each handle
    ''' all sixteen in declaration order. A member added here must be added to both methods, or
    ''' copies will drop it and comparisons will ignore it.
    ''' </summary>
    Public Class CServer
        ''' <summary>
        ''' インデックス
        ''' </summary>
        ''' <remarks></remarks>
        Private myIndex As New Defines.Parameter.CDefineItem()

        ''' <summary>
        ''' Every property in this class is a field behind a getter and setter with no checks. The
        ''' setter replaces the stored item as a whole rather than changing its contents.
        ''' </summary>
        Public Property Index() As Defines.Parameter.CDefineItem
            Get
                Return myIndex
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myIndex = value
            End Set
        End Property

        ''' <summary>
        ''' サーバー名
        ''' </summary>
        ''' <remarks></remarks>
        Private myServerName As New Defines.Parameter.CDefineItem()

        Public Property ServerName() As Defines.Parameter.CDefineItem
            Get
                Return myServerName
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myServerName = value
            End Set
        End Property

        ''' <summary>
        ''' サーバーアドレス
        ''' </summary>
        ''' <remarks></remarks>
        Private myServerAddress As New Defines.Parameter.CDefineItem()

        Public Property ServerAddress() As Defines.Parameter.CDefineItem
            Get
                Return myServerAddress
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myServerAddress = value
            End Set
        End Property

        ''' <summary>
        ''' SSL設定
        ''' </summary>
        ''' <remarks></remarks>
        Private mySslOn As New Defines.Parameter.CDefineItem()

        Public Property SslOn() As Defines.Parameter.CDefineItem
            Get
                Return mySslOn
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                mySslOn = value
            End Set
        End Property

        ''' <summary>
        ''' ポート番号
        ''' </summary>
        ''' <remarks></remarks>
        Private myPortNo As New Defines.Parameter.CDefineItem()

        Public Property PortNo() As Defines.Parameter.CDefineItem
            Get
                Return myPortNo
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myPortNo = value
            End Set
        End Property

        ''' <summary>
        ''' SSL/TLSポート番号
        ''' </summary>
        ''' <remarks></remarks>
        Private mySslPortNo As New Defines.Parameter.CDefineItem()

        Public Property SslPortNo() As Defines.Parameter.CDefineItem
            Get
                Return mySslPortNo
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                mySslPortNo = value
            End Set
        End Property

        ''' <summary>
        ''' 検証強度
        ''' </summary>
        ''' <remarks></remarks>
        Private myVerificationStrength As New CVerificationStrength()

        ''' <summary>
        ''' This is one of the three nested members. Copy gives the new server the result of
        ''' VerificationStrength.Copy rather than this server's instance, and Equals leaves the
        ''' meaning of equal to that type's own Equals.
        ''' </summary>
        Public Property VerificationStrength() As CVerificationStrength
            Get
                Return myVerificationStrength
            End Get
            Set(ByVal value As CVerificationStrength)
                myVerificationStrength = value
            End Set
        End Property

        ''' <summary>
        ''' LDAP認証方式
        ''' </summary>
        ''' <remarks></remarks>
        Private myAuthenticationMethod As New Defines.Parameter.CDefineItem()

        Public Property AuthenticationMethod() As Defines.Parameter.CDefineItem
            Get
                Return myAuthenticationMethod
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myAuthenticationMethod = value
            End Set
        End Property

        ''' <summary>
        ''' サーバー認証
        ''' </summary>
        ''' <remarks></remarks>
        Private myServerAuthenticationMethod As New Defines.Parameter.CDefineItem()

        Public Property ServerAuthenticationMethod() As Defines.Parameter.CDefineItem
            Get
                Return myServerAuthenticationMethod
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myServerAuthenticationMethod = value
            End Set
        End Property

        ''' <summary>
        ''' リファーラル
        ''' </summary>
        ''' <remarks></remarks>
        Private myReferral As New Defines.Parameter.CDefineItem()

        Public Property Referral() As Defines.Parameter.CDefineItem
            Get
                Return myReferral
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myReferral = value
            End Set
        End Property


        ''' <summary>
        ''' 検索機能有効
        ''' </summary>
        ''' <remarks></remarks>
        Private myLdapSearch As New Defines.Parameter.CDefineItem()

        Public Property LdapSearch() As Defines.Parameter.CDefineItem
            Get
                Return myLdapSearch
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myLdapSearch = value
            End Set
        End Property


        ''' <summary>
        ''' 通信時間
        ''' </summary>
        ''' <remarks></remarks>
        Private myTimeOut As New Defines.Parameter.CDefineItem()

        Public Property TimeOut() As Defines.Parameter.CDefineItem
            Get
                Return myTimeOut
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myTimeOut = value
            End Set
        End Property


        ''' <summary>
        ''' デフォルト検索条件
        ''' </summary>
        ''' <remarks></remarks>
        Private myDefaultSearchCondition As New CDefaultSearchCondition()

        ''' <summary>
        ''' This is a nested member like VerificationStrength. Copy takes
        ''' CDefaultSearchCondition.Copy for the new server instead of reusing this instance.
        ''' </summary>
        Public Property DefaultSearchCondition() As CDefaultSearchCondition
            Get
                Return myDefaultSearchCondition
            End Get
            Set(ByVal value As CDefaultSearchCondition)
                myDefaultSearchCondition = value
            End Set
        End Property

        ''' <summary>
        ''' 認証ユーザーリスト
        ''' </summary>
        ''' <remarks></remarks>
        Private myAuthenticationUserList As New CAuthenticationUserList()

        ''' <summary>
        ''' This is the third nested member. It is copied through CAuthenticationUserList.Copy and
        ''' compared through that type's Equals, after DefaultSearchCondition and before SearchBase.
        ''' </summary>
        Public Property AuthenticationUserList() As CAuthenticationUserList
            Get
                Return myAuthenticationUserList
            End Get
            Set(ByVal value As CAuthenticationUserList)
                myAuthenticationUserList = value
            End Set
        End Property

        ''' <summary>
        ''' 検索ベース
        ''' </summary>
        ''' <remarks></remarks>
        Private mySearchBase As New Defines.Parameter.CDefineItem()

        Public Property SearchBase() As Defines.Parameter.CDefineItem
            Get
                Return mySearchBase
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                mySearchBase = value
            End Set
        End Property

        ''' <summary>
        ''' 最大検索結果
        ''' </summary>
        ''' <remarks></remarks>
        Private myMaxResult As New Defines.Parameter.CDefineItem

        Public Property MaxResult() As Defines.Parameter.CDefineItem
            Get
                Return myMaxResult
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myMaxResult = value
            End Set
        End Property

        ''' <summary>
        ''' コピー
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Copy() As CServer
            ' Start from a fresh CServer. Its field initializers create default members, but the
            ' With block then assigns all sixteen, so none of those defaults survive into the
            ' result.
            Dim objNewInfo As CServer = New CServer()
            ' Inside the With block, a leading dot names the new object and a bare name reads this
            ' instance. Each line therefore copies from this server into the new one.
            With objNewInfo
                ' Parameter items are assigned as they are, with no Copy call. This differs from
                ' the three nested members further down.
                .Index = Index
                .ServerName = ServerName
                .ServerAddress = ServerAddress
                .SslOn = SslOn
                .PortNo = PortNo
                .SslPortNo = SslPortNo
                ' Nested members go through their own Copy, so the new server is given what that
                ' Copy returns instead of this server's instance.
                .VerificationStrength = VerificationStrength.Copy()
                .AuthenticationMethod = AuthenticationMethod
                .ServerAuthenticationMethod = ServerAuthenticationMethod
                .Referral = Referral
                .LdapSearch = LdapSearch
                .TimeOut = TimeOut
                .DefaultSearchCondition = DefaultSearchCondition.Copy()
                .AuthenticationUserList = AuthenticationUserList.Copy()
                .SearchBase = SearchBase
                .MaxResult = MaxResult
            End With
            Return objNewInfo
        End Function
        ''' <summary>
        ''' 比較
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Equals(ByVal objInfo As CServer) As Boolean
            ' A dotted name here reads the argument and a bare name reads this instance. objInfo
            ' must not be Nothing, since the first dotted read would then throw a
            ' NullReferenceException.
            With objInfo
                ' Checks run in declaration order and stop at the first mismatch. For two servers
                ' that differ only in ServerName, the Index check passes and the ServerName check
                ' fails. False is then returned after two comparisons, and the remaining fourteen
                ' members are never evaluated.
                If Not Index.Equals(.Index) Then
                    Return False
                End If
                If Not ServerName.Equals(.ServerName) Then
                    Return False
                End If
                If Not ServerAddress.Equals(.ServerAddress) Then
                    Return False
                End If
                If Not SslOn.Equals(.SslOn) Then
                    Return False
                End If
                If Not PortNo.Equals(.PortNo) Then
                    Return False
                End If
                If Not SslPortNo.Equals(.SslPortNo) Then
                    Return False
                End If
                ' Nested members are compared through their own Equals, so what counts as equal
                ' for them is decided by those types, not here.
                If Not VerificationStrength.Equals(.VerificationStrength) Then
                    Return False
                End If
                If Not AuthenticationMethod.Equals(.AuthenticationMethod) Then
                    Return False
                End If
                If Not ServerAuthenticationMethod.Equals(.ServerAuthenticationMethod) Then
                    Return False
                End If
                If Not Referral.Equals(.Referral) Then
                    Return False
                End If
                If Not LdapSearch.Equals(.LdapSearch) Then
                    Return False
                End If
                If Not TimeOut.Equals(.TimeOut) Then
                    Return False
                End If
                If Not DefaultSearchCondition.Equals(.DefaultSearchCondition) Then
                    Return False
                End If
                If Not AuthenticationUserList.Equals(.AuthenticationUserList) Then
                    Return False
                End If
                If Not SearchBase.Equals(.SearchBase) Then
                    Return False
                End If
                If Not MaxResult.Equals(.MaxResult) Then
                    Return False
                End If
            End With
            ' This is reached only when all sixteen member comparisons pass.
            Return True
        End Function

    End Class

    ''' <summary>
    ''' LDAPサーバーリスト
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CServerList
        ''' <summary>
        ''' 配列サイズ
        ''' </summary>
        ''' <remarks></remarks>
        Private myArraySize As New Defines.Parameter.CDefineItem()

        ''' <summary>
        ''' This item is stored, copied and compared like any other item. The class holds exactly
        ''' one CServer whatever value the item carries.
        ''' </summary>
        Public Property ArraySize() As Defines.Parameter.CDefineItem
            Get
                Return myArraySize
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myArraySize = value
            End Set
        End Property

        ''' <summary>
        ''' LDAPサーバー
        ''' </summary>
        ''' <remarks></remarks>
        Private myServer As New CServer()

        ''' <summary>
        ''' Copy calls Server.Copy and Equals calls Server.Equals, so setting this to Nothing makes
        ''' both throw a NullReferenceException.
        ''' </summary>
        Public Property Server() As CServer
            Get
                Return myServer
            End Get
            Set(ByVal value As CServer)
                myServer = value
            End Set
        End Property

        ''' <summary>
        ''' コピー
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Copy() As CServerList
            ' The new list gets the ArraySize item assigned directly and a new CServer from
            ' CServer.Copy. That copy in turn carries new nested members from their own Copy
            ' calls.
            Dim objNewInfo As CServerList = New CServerList()
            With objNewInfo
                .ArraySize = ArraySize
                .Server = Server.Copy()
            End With
            Return objNewInfo
        End Function
        ''' <summary>
        ''' 比較
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Equals(ByVal objInfo As CServerList) As Boolean
            With objInfo
                ' The size item is compared first. Only if it matches is the comparison handed to
                ' CServer.Equals, which walks all sixteen server members.
                If Not ArraySize.Equals(.ArraySize) Then
                    Return False
                End If
                If Not Server.Equals(.Server) Then
                    Return False
                End If
            End With
            Return True
        End Function

    End Class
End Namespace
