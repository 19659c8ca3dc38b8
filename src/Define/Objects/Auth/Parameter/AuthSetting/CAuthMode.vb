Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth.Parameter.AuthSetting

    ''' <summary>
    ''' Authentication Mode Setting class
    ''' </summary>
    Public Class CAuthMode
        ''' <summary>
        ''' Auth Type
        ''' </summary>
        Private myAuthType As New CDefineItem
        ''' <summary>
        ''' Gets or sets Auth Type
        ''' </summary>
        Public Property AuthType() As CDefineItem
            Get
                Return myAuthType
            End Get
            Set(ByVal value As CDefineItem)
                myAuthType = value
            End Set
        End Property

        ''' <summary>
        ''' List On
        ''' </summary>
        Private myListOn As New CDefineItem
        ''' <summary>
        ''' Gets or sets List On
        ''' </summary>
        Public Property ListOn() As CDefineItem
            Get
                Return myListOn
            End Get
            Set(ByVal value As CDefineItem)
                myListOn = value
            End Set
        End Property

        ''' <summary>
        ''' Assigned Auth User
        ''' </summary>
        Private myAssignedAuthUser As New CDefineItem
        ''' <summary>
        ''' Gets or sets Assigned Auth User
        ''' </summary>
        Public Property AssignedAuthUser() As CDefineItem
            Get
                Return myAssignedAuthUser
            End Get
            Set(ByVal value As CDefineItem)
                myAssignedAuthUser = value
            End Set
        End Property

        ''' <summary>
        ''' Public User
        ''' </summary>
        Private myPublicUser As New CDefineItem
        ''' <summary>
        ''' Gets or sets Public User
        ''' </summary>
        Public Property PublicUser() As CDefineItem
            Get
                Return myPublicUser
            End Get
            Set(ByVal value As CDefineItem)
                myPublicUser = value
            End Set
        End Property

        ''' <summary>
        ''' Box Administrator
        ''' </summary>
        Private myBoxAdmin As New CDefineItem

        ''' <summary>
        ''' Server Setting
        ''' </summary>
        Private myServerSetting As New CServerSetting

        ''' <summary>
        ''' Public user default login
        ''' </summary>
        Private myPublicUserDefaultLogin As New CDefineItem
        '''<summary>
        ''' Gets or sets Public user default login
        ''' </summary>
        Public Property PublicUserDefaultLogin() As CDefineItem
            Get
                Return myPublicUserDefaultLogin
            End Get
            Set(ByVal value As CDefineItem)
                myPublicUserDefaultLogin = value
            End Set
        End Property

        ''' <summary>
        ''' Gets or sets Box Administrator
        ''' </summary>
        Public Property BoxAdmin() As CDefineItem
            Get
                Return myBoxAdmin
            End Get
            Set(ByVal value As CDefineItem)
                myBoxAdmin = value
            End Set
        End Property

        ''' <summary>
        ''' Gets or sets Server Setting
        ''' </summary>
        Public Property ServerSetting() As CServerSetting
            Get
                Return myServerSetting
            End Get
            Set(ByVal value As CServerSetting)
                ' Nothing is accepted here, but Copy and Equals then call into ServerSetting and
                ' throw a NullReferenceException.
                myServerSetting = value
            End Set
        End Property

        ''' <summary>
        ''' Enable Home Address Send
        ''' </summary>
        Private myEnableHomeAddress As New CDefineItem
        ''' <summary>
        ''' Gets or sets Enable Home Address Send
        ''' </summary>
        Public Property EnableHomeAddress() As CDefineItem
            Get
                Return myEnableHomeAddress
            End Get
            Set(ByVal value As CDefineItem)
                myEnableHomeAddress = value
            End Set
        End Property

        ''' <summary>
        ''' Send Address Limit
        ''' </summary>
        Private mySendAddressLimit As New CDefineItem
        ''' <summary>
        ''' Like every property here, SendAddressLimit is both copied and compared. A new property
        ''' needs a line in Copy and a check in Equals.
        ''' </summary>
        Public Property SendAddressLimit() As CDefineItem
            Get
                Return mySendAddressLimit
            End Get
            Set(ByVal value As CDefineItem)
                mySendAddressLimit = value
            End Set
        End Property

        ''' <summary>
        ''' Copy this CAuthMode to another Instance
        ''' </summary>
        ''' <returns>Instance of new CAuthMode copy from this</returns>
        Public Function Copy() As CAuthMode
            Dim objNew As New CAuthMode()
            With objNew
                ' The CDefineItem fields are assigned as is, not through a Copy. The new CAuthMode
                ' is still a separate object, so replacing one of its properties leaves this one
                ' unchanged.
                .AuthType = AuthType
                .ListOn = ListOn
                .AssignedAuthUser = AssignedAuthUser
                .PublicUser = PublicUser
                .BoxAdmin = BoxAdmin
                ' ServerSetting is the only nested object and the only one taken through its own
                ' Copy.
                .ServerSetting = ServerSetting.Copy
                .PublicUserDefaultLogin = PublicUserDefaultLogin
                .EnableHomeAddress = EnableHomeAddress
                .SendAddressLimit = SendAddressLimit
            End With
            Return objNew
        End Function

        ''' <summary>
        ''' Compare information of 2 CAuthMode Instance
        ''' </summary>
        ''' <param name="objInfo">CAuthMode Instance</param>
        ''' <returns>
        ''' True: Equals with this instance
        ''' False: Not equal
        ''' </returns>
        Public Overloads Function Equals(ByVal objInfo As CAuthMode) As Boolean
            ' objInfo must not be Nothing. These checks cover the same nine fields as Copy, but
            ' check PublicUserDefaultLogin before BoxAdmin. Order decides only which check ends
            ' the comparison first.
            With objInfo
                If Not Me.AuthType.Equals(.AuthType) Then
                    Return False
                End If
                If Not Me.ListOn.Equals(.ListOn) Then
                    Return False
                End If
                If Not Me.AssignedAuthUser.Equals(.AssignedAuthUser) Then
                    Return False
                End If
                If Not Me.PublicUser.Equals(.PublicUser) Then
                    Return False
                End If
                If Not Me.PublicUserDefaultLogin.Equals(.PublicUserDefaultLogin) Then
                    Return False
                End If
                If Not Me.BoxAdmin.Equals(.BoxAdmin) Then
                    Return False
                End If
                ' CServerSetting.Equals decides ServerSetting equality. The remaining checks are
                ' skipped once it reports a difference.
                If Not Me.ServerSetting.Equals(.ServerSetting) Then
                    Return False
                End If
                If Not Me.EnableHomeAddress.Equals(.EnableHomeAddress) Then
                    Return False
                End If
                If Not Me.SendAddressLimit.Equals(.SendAddressLimit) Then
                    Return False
                End If
            End With

            ' Reached only when all nine fields matched.
            Return True
        End Function
    End Class
End Namespace
