' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CAuthSetting.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth

   ''' <summary>Device.UserAuth.CAuthSetting</summary>
   <Serializable()>
   Public Class CAuthSetting

      Public Property AuthenticateMode As String = ""
      Public Property AuthMode As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.CAuthSetting.CAuthMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.CAuthSetting.CAuthMode()
      Public Property CommonMode As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.CAuthSetting.CCommonMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.CAuthSetting.CCommonMode()
      Public Property EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag
      Public Property IsEdited As Boolean
      Public Property IsError As Boolean
      Public Function IsSameAuthMode(ByVal arg1 As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.CAuthSetting) As Boolean
         Throw New NotImplementedException()
      End Function

      Public Property IsTrackWithAuthentication As Boolean
      Public Property PublicUserSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CAuthUserSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CAuthUserSetting()
      Public Property SimpleAuthenticateMode As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.CAuthSetting.EAuthModeSimple
      Public Property TrackMode As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.CAuthSetting.CTrackMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.CAuthSetting.CTrackMode()
      Public Property UserAndTrack As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CUserAndTrack = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CUserAndTrack()

      ''' <summary>‹DataObjectV511s.Device.UserAuth.CAuthSetting.AuthMode›</summary>
      <Serializable()>
      Public Class CAuthMode

         Public Property AssignedAuthUser As String = ""
         Public Property AuthType As String = ""
         Public Property BoxAdmin As String = ""
         Public Property EnableHomeAddress As String = ""
         Public Function IsAuthTypeServer() As Boolean
            Throw New NotImplementedException()
         End Function

         Public Property IsEnableHomeAddress() As Boolean
            Get
               Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(EnableHomeAddress)
            End Get
            Set(ByVal value As Boolean)
               EnableHomeAddress = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
            End Set
         End Property

         Public Property IsListOn() As Boolean
            Get
               Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(ListOn)
            End Get
            Set(ByVal value As Boolean)
               ListOn = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
            End Set
         End Property

         Public Property IsPublicUser() As Boolean
            Get
               Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(PublicUser)
            End Get
            Set(ByVal value As Boolean)
               PublicUser = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
            End Set
         End Property

         Public Property IsPublicUserDefaultLogin() As Boolean
            Get
               Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(PublicUserDefaultLogin)
            End Get
            Set(ByVal value As Boolean)
               PublicUserDefaultLogin = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
            End Set
         End Property

         Public Property IsSendAddressLimit() As Boolean
            Get
               Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(SendAddressLimit)
            End Get
            Set(ByVal value As Boolean)
               SendAddressLimit = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
            End Set
         End Property

         Public Property ListOn As String = ""
         Public Property PublicUser As String = ""
         Public Property PublicUserDefaultLogin As String = ""
         Public Property SendAddressLimit As String = ""
         Public Property ServerSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CServerSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CServerSetting()
      End Class

      ''' <summary>‹DataObjectV511s.Device.UserAuth.CAuthSetting.CommonMode›</summary>
      <Serializable()>
      Public Class CCommonMode

         Public Property IsLogoutDisplaySetting() As Boolean
            Get
               Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(LogoutDisplaySetting)
            End Get
            Set(ByVal value As Boolean)
               LogoutDisplaySetting = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
            End Set
         End Property

         Public Property IsNoAuthPrintOn() As Boolean
            Get
               Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(NoAuthPrintOn)
            End Get
            Set(ByVal value As Boolean)
               NoAuthPrintOn = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
            End Set
         End Property

         Public Property LimitAction As String = ""
         Public Property LogoutDisplaySetting As String = ""
         Public Property NoAuthPrintOn As String = ""
         Public Property NoAuthPullScanOn As String = ""
      End Class

      ''' <summary>‹DataObjectV511s.Device.UserAuth.CAuthSetting.TrackMode›</summary>
      <Serializable()>
      Public Class CTrackMode

         Public Property IsWithUserAuthentication As String = ""
         Public Property TrackType As String = ""
      End Class

      <Serializable()>
      Public Enum EAuthModeSimple
         ActiveDirectory = 0
         AD1 = 1
         Advanced = 2
         BasicUser = 3
         BODY = 4
         CardPrivilege = 5
         CardUser = 6
         Cooperate = 7
         COOPERATION = 8
         KCN = 9
         LDAP = 10
         MultiServerAuth = 11
         MultiServerAuthForCardOnly = 12
         None = 13
         Privilege = 14
         RegistrationNG = 15
         RegistrationOK = 16
         TR_EACLO = 17
         TR_NFC = 18
         TR_NONE = 19
         TR_PNLALO = 20
         TrackAccount = 21
         TrackingAccount = 22
         TrackingNG = 23
         TrackingPasswordOnly = 24
         TrackPasswordOnly = 25
         TRTN_NONE = 26
         UATN_NONE = 27
         UserAuth = 28
         UserAuthAndTrack = 29
         UserAuthentication = 30
         UserTrackingAccount = 31
         UsingIcCard = 32
      End Enum
   End Class

End Namespace
