' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CAuthSetting.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth

   <Serializable()>
   Public Class CAuthSetting
      Inherits CDataObject

      Public Property AuthenticateMode As String = ""
      Public Property AuthMode As New CAuthMode()
      Public Property CommonMode As New CCommonMode()
      Public Property EditFlag As Device.Common.CEnumDefine.EEditFlag
      Public Property PublicUserSetting As New Device.UserAuth.Parameter.CAuthUserSetting()
      Public Property TrackMode As New CTrackMode()
      Public Property UserAndTrack As New Device.UserAuth.Parameter.CUserAndTrack()

      ''' <summary>The authentication settings panel marks a changed setting Empty and an unchanged one all;
      ''' every other flag reads as it does elsewhere.</summary>
      Public ReadOnly Property IsEdited() As Boolean
         Get
            If EditFlag = Device.Common.CEnumDefine.EEditFlag.Empty Then Return True
            If EditFlag = Device.Common.CEnumDefine.EEditFlag.all Then Return False
            Return Not Device.Common.CEnumDefine.IsUnchangedFlag(EditFlag)
         End Get
      End Property

      Public ReadOnly Property IsError() As Boolean
         Get
            Return Device.Common.CEnumDefine.IsErrorFlag(EditFlag)
         End Get
      End Property

      ''' <summary>True when the other setting uses the same user authentication and track modes.</summary>
      Public Function IsSameAuthMode(ByVal objAuthSetting As CAuthSetting) As Boolean
         Return AuthMode.AuthType = objAuthSetting.AuthMode.AuthType AndAlso TrackMode.TrackType = objAuthSetting.TrackMode.TrackType
      End Function

      Public ReadOnly Property IsTrackWithAuthentication() As Boolean
         Get
            Return TrackMode.TrackType = "OnWithUserAuthentication"
         End Get
      End Property

      ''' <summary>The mode that AuthMode.AuthType and TrackMode.TrackType make together.</summary>
      Public ReadOnly Property SimpleAuthenticateMode() As EAuthModeSimple
         Get
            If AuthMode.AuthType = "MiddleServer" Then Return EAuthModeSimple.MultiServerAuth
            Dim blnUser As Boolean = AuthMode.AuthType <> "" AndAlso AuthMode.AuthType <> "None"
            Dim blnTrack As Boolean = TrackMode.TrackType <> "" AndAlso TrackMode.TrackType <> "None"
            If blnUser Then
               Return If(blnTrack, EAuthModeSimple.UserAuthAndTrack, EAuthModeSimple.UserAuth)
            End If
            If Not blnTrack Then Return EAuthModeSimple.None
            Return If(TrackMode.TrackType = "Password", EAuthModeSimple.TrackPasswordOnly, EAuthModeSimple.TrackAccount)
         End Get
      End Property

      ''' <summary>The AuthMode part of CAuthSetting.</summary>
      <Serializable()>
      Public Class CAuthMode
         Inherits CDataObject

         Public Property AssignedAuthUser As String = ""
         Public Property AuthType As String = ""
         Public Property BoxAdmin As String = ""
         Public Property EnableHomeAddress As String = Boolean.FalseString
         Public Property ListOn As String = Boolean.FalseString
         Public Property PublicUser As String = Boolean.FalseString
         Public Property PublicUserDefaultLogin As String = Boolean.FalseString
         Public Property SendAddressLimit As String = Boolean.FalseString
         Public Property ServerSetting As New Device.UserAuth.Parameter.CServerSetting()

         Public Property IsEnableHomeAddress() As Boolean
            Get
               Return CDataModelCopy.IsOn(EnableHomeAddress)
            End Get
            Set(ByVal value As Boolean)
               EnableHomeAddress = CDataModelCopy.OnText(value)
            End Set
         End Property

         Public Property IsListOn() As Boolean
            Get
               Return CDataModelCopy.IsOn(ListOn)
            End Get
            Set(ByVal value As Boolean)
               ListOn = CDataModelCopy.OnText(value)
            End Set
         End Property

         Public Property IsPublicUser() As Boolean
            Get
               Return CDataModelCopy.IsOn(PublicUser)
            End Get
            Set(ByVal value As Boolean)
               PublicUser = CDataModelCopy.OnText(value)
            End Set
         End Property

         Public Property IsPublicUserDefaultLogin() As Boolean
            Get
               Return CDataModelCopy.IsOn(PublicUserDefaultLogin)
            End Get
            Set(ByVal value As Boolean)
               PublicUserDefaultLogin = CDataModelCopy.OnText(value)
            End Set
         End Property

         Public Property IsSendAddressLimit() As Boolean
            Get
               Return CDataModelCopy.IsOn(SendAddressLimit)
            End Get
            Set(ByVal value As Boolean)
               SendAddressLimit = CDataModelCopy.OnText(value)
            End Set
         End Property

         ''' <summary>True when users are authenticated by an external server rather than by the device.</summary>
         Public Function IsAuthTypeServer() As Boolean
            Return AuthType = "Server" OrElse AuthType = "MiddleServer"
         End Function
      End Class

      ''' <summary>The CommonMode part of CAuthSetting.</summary>
      <Serializable()>
      Public Class CCommonMode
         Inherits CDataObject

         Public Property LimitAction As String = ""
         Public Property LogoutDisplaySetting As String = Boolean.FalseString
         Public Property NoAuthPrintOn As String = Boolean.FalseString
         Public Property NoAuthPullScanOn As String = ""

         Public Property IsLogoutDisplaySetting() As Boolean
            Get
               Return CDataModelCopy.IsOn(LogoutDisplaySetting)
            End Get
            Set(ByVal value As Boolean)
               LogoutDisplaySetting = CDataModelCopy.OnText(value)
            End Set
         End Property

         Public Property IsNoAuthPrintOn() As Boolean
            Get
               Return CDataModelCopy.IsOn(NoAuthPrintOn)
            End Get
            Set(ByVal value As Boolean)
               NoAuthPrintOn = CDataModelCopy.OnText(value)
            End Set
         End Property
      End Class

      ''' <summary>The TrackMode part of CAuthSetting.</summary>
      <Serializable()>
      Public Class CTrackMode
         Inherits CDataObject

         Public Property TrackType As String = ""

         ''' <summary>True when users are joined to departments: TrackType OnWithUserAuthentication; not joined
         ''' is AccountPassword.</summary>
         Public Property IsWithUserAuthentication() As Boolean
            Get
               Return TrackType = "OnWithUserAuthentication"
            End Get
            Set(ByVal value As Boolean)
               If value <> IsWithUserAuthentication Then TrackType = If(value, "OnWithUserAuthentication", "AccountPassword")
            End Set
         End Property
      End Class

      ''' <summary>The names that the change-authentication-mode wizard reads for the modes above share their
      ''' value: TR_NONE, TR_EACLO, TR_PNLALO, UATN_NONE and TRTN_NONE; UsingIcCard, for which it asks how the
      ''' entries are divided between users and departments, is the mode that has both. The restore wizard reads
      ''' them as TrackingAccount, TrackingPasswordOnly, UserAuthentication and UserTrackingAccount.</summary>
      Public Enum EAuthModeSimple
         None = 0
         TrackAccount = 1
         TrackPasswordOnly = 2
         UserAuth = 3
         UserAuthAndTrack = 4
         MultiServerAuth = 5
         MultiServerAuthForCardOnly = 6
         ActiveDirectory = 7
         AD1 = 8
         Advanced = 9
         BasicUser = 10
         BODY = 11
         CardPrivilege = 12
         CardUser = 13
         KCN = 14
         LDAP = 15
         Privilege = 16
         RegistrationNG = 17
         RegistrationOK = 18
         TR_EACLO = TrackAccount
         TR_NFC = 20
         TR_NONE = None
         TR_PNLALO = TrackPasswordOnly
         TrackingAccount = TrackAccount
         TrackingNG = 24
         TrackingPasswordOnly = TrackPasswordOnly
         TRTN_NONE = UserAuthAndTrack
         UATN_NONE = UserAuth
         UserAuthentication = UserAuth
         UserTrackingAccount = UserAuthAndTrack
         UsingIcCard = UserAuthAndTrack
         Cooperate = UserAuthAndTrack
         COOPERATION = UserAuthAndTrack
      End Enum
   End Class

End Namespace
