Imports System.Reflection
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Utilitys
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant.Fixed
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Schema.Info.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Schema.Info
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DefAuth = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Auth
Imports DefAddress = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Address
Imports DefDetail = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DeviceInfoDetail
Imports DefPermanent = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting
Imports DevUserAuth = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth
Imports DevAddress = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address
Imports DevNetwork = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network
Imports DevDetailInfo = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo
Imports DevPermanent = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent


Namespace Define
''' <summary>
''' PSDAと連携するためのバリデータ
''' </summary>
Public Class Validater

#Region "Member変数"

    ''' <summary>
    ''' PSDA設定ファイルパス
    ''' </summary>
    Private Shared myPsdaFilePath As String
    ''' <summary>
    ''' エラーステータス
    ''' </summary>
    Private Shared myErrorStatus As ERR_STATUS
    ''' <summary>
    ''' エラーフォーマットパターン値
    ''' </summary>
    Private Shared myErrorFormatPatternValue As String
    ''' <summary>
    ''' エラー配列ポイント
    ''' </summary>
    Private Shared myErrorArrayPoint As Integer

    ''' <summary>
    ''' エラー項目
    ''' </summary>
    Private Shared myErrorItem_AUTH_SETTING As AUTH_SETTING
    ''' <summary>
    ''' エラー項目
    ''' </summary>
    Private Shared myErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO As AUTH_SETTING_AUTHENTICATION_SERVER_INFO
    ''' <summary>
    ''' エラー項目
    ''' </summary>
    Private Shared myErrorItem_TRACK_SETTING As TRACK_SETTING
    ''' <summary>
    ''' エラー項目
    ''' </summary>
    Private Shared myErrorItem_TRACK_COUNTER As TRACK_COUNTER
    ''' <summary>
    ''' エラー項目
    ''' </summary>
    Private Shared myErrorItem_AUTH_USER_SETTING As AUTH_USER_SETTING
    ''' <summary>
    ''' エラー項目
    ''' </summary>
    Private Shared myErrorItem_AUTH_COUNTER As AUTH_COUNTER
    ''' <summary>
    ''' エラー項目
    ''' </summary>
    Private Shared myErrorItem_ABBR As ABBR
    ''' <summary>
    ''' エラー項目
    ''' </summary>
    Private Shared myErrorItem_GROUP_ABBR As GROUP_ABBR
    ''' <summary>
    ''' エラー項目
    ''' </summary>
    Private Shared myErrorItem_Scan As SCAN
    ''' <summary>
    ''' Like the other error-item fields, this is Shared and reached through its property. Within
    ''' this class only ErrorItem_FAX writes it, so it holds the enum's default value until
    ''' something sets it, and it keeps its value across later validations.
    ''' </summary>
    Private Shared myErrorItem_Fax As FAX
    ''' <summary>
    ''' The name is qualified because VB is case-insensitive: a bare SYSTEM would resolve to the
    ''' System namespace rather than to this enum.
    ''' </summary>
    Private Shared myErrorItem_System As Constant.Fixed.SYSTEM
    ''' <summary>
    ''' Read and written through ErrorItem_TCPIP_GENERAL_IPSEC. The IPv6, IPsec, IKE, SA and PFS
    ''' wrappers below do not touch it themselves; they only set ErrorStatus when an exception
    ''' escapes.
    ''' </summary>
    Private Shared myErrorItem_TCPIP_GENERAL_IPSEC As TCPIP_GENERAL_IPSEC
    ''' <summary>
    ''' エラー項目
    ''' </summary>
    Private Shared myErrorItem_MAIL_RECEIVE_SMTP As MAIL_RECEIVE_SMTP
    ''' <summary>
    ''' The WebDAV server and WebDAV error items are separate fields, matching the two separate
    ''' wrappers and definitions used for those settings.
    ''' </summary>
    Private Shared myErrorItem_WEBDAVSERVER As WEBDAVSERVER
    Private Shared myErrorItem_WEBDAV As WEBDAV
    ''' <summary>
    ''' Exposed through ErrorItem_WEBSERVICE. Like the other error items, no Init method resets it.
    ''' </summary>
    Private Shared myErrorItem_WEBSERVICE As WEBSERVICE
    ''' <summary>
    ''' エラーリスト
    ''' </summary>
    Private Shared myErrorLists As New ArrayList
    ''' <summary>
    ''' Schema情報
    ''' </summary>
    Private Shared mySchemas As New ArrayList

#End Region

#Region "デフォルト設定オブジェクト"

#Region "認証設定"

    ''' <summary>
    ''' Every definition starts as a plain New instance and stays that way until its Init method
    ''' replaces it. Until then, validators compare against an object that has not been through
    ''' setSchemaToObjects or setFileToObjects.
    ''' </summary>
    Private Shared myDefAuthSetting As New DefAuth.CAuthSetting
    ''' <summary>
    ''' Set only by InitAuth_AuthSettingServerInfo, from the nested server info of myDefAuthSetting.
    ''' No description or file is read for it directly.
    ''' </summary>
    Private Shared myDefAuthSettingServerInfo As New DefAuth.Parameter.AuthSetting.CAuthenticationServerInfo
    ''' <summary>
    ''' Replaced by InitAuth_TrackSetting from SetTrackSetting.wsdl and Track.txt.
    ''' Execute(CAuthSetting, CTrackSetting) validates against it.
    ''' </summary>
    Private Shared myDefTrackSetting As New DefAuth.CTrackSetting
    ''' <summary>
    ''' Replaced by InitAuth_TrackCounter and read by Execute(CTrackCounter).
    ''' </summary>
    Private Shared myDefTrackCounter As New DefAuth.CTrackCounter
    ''' <summary>
    ''' Replaced by InitAuth_AuthUserSetting, which reads SetUserAuthSetting.wsdl rather than a
    ''' description named after this class.
    ''' </summary>
    Private Shared myDefAuthUserSetting As New DefAuth.CAuthUserSetting
    ''' <summary>
    ''' Replaced by InitAuth_AuthCounter from SetAuthCounter.wsdl and AuthCounter.txt.
    ''' </summary>
    Private Shared myDefAuthCounter As New DefAuth.CAuthCounter

#End Region

#Region "アドレス帳"

    ''' <summary>
    ''' Replaced by InitAddress_Abbr and read by Execute(CAbbr, Boolean).
    ''' </summary>
    Private Shared myDefAbbr As New DefAddress.CAbbr
    ''' <summary>
    ''' Replaced by InitAddress_GroupAbbr and read by Execute(CGroupAbbr).
    ''' </summary>
    Private Shared myDefGroupAbbr As New DefAddress.CGroupAbbr

#End Region

#Region "プログラムキー"

    ''' <summary>
    ''' Lives in the Address namespace like the address-book objects. It is replaced by
    ''' InitAddress_ProgramKey and read by Execute(CProgramKey, Boolean).
    ''' </summary>
    Private Shared myDefProgramKey As New DefAddress.CProgramKey

#End Region

#End Region

#Region "デバイス情報(詳細)"

#Region "ネットワーク"

    ''' <summary>
    ''' Each detail-network definition below except myDefNetworkFaxDetail is replaced by an Init
    ''' method with the InitDevicePermanentSetting_ prefix and a matching name. The objects
    ''' themselves come from the DeviceInfoDetail namespace and from SetDeviceInfoDetail_
    ''' descriptions.
    ''' </summary>
    Private Shared myDefAppleTalk As New DefDetail.CAppleTalk
    Private Shared myDefBonjour As New DefDetail.CBonjour
    ''' <summary>
    ''' Built by InitDevicePermanentSetting_Filtering and used to check CIPFiltering objects.
    ''' </summary>
    Private Shared myDefFiltering As New DefDetail.CFiltering
    Private Shared myDefFtpClient As New DefDetail.CFtpClient
    Private Shared myDefIpp As New DefDetail.CIpp
    Private Shared myDefLdap As New DefDetail.CLdap
    Private Shared myDefMailReceive As New DefDetail.CMailReceive
    Private Shared myDefMailSend As New DefDetail.CMailSend
    Private Shared myDefNetWare As New DefDetail.CNetWare
    Private Shared myDefNtp As New DefDetail.CNtp
    Private Shared myDefRawPort As New DefDetail.CRawPort
    Private Shared myDefSnmp As New DefDetail.CSnmp
    ''' <summary>
    ''' Loaded from System(Info).txt and used by Executes(CDeviceGeneralInfo) through the SystemInfo
    ''' validator.
    ''' </summary>
    Private Shared myDefSystem As New DefDetail.CSystem
    ''' <summary>
    ''' One definition serves six wrappers. These are the TcpipGeneral, IPv6 address and IPsec
    ''' Executes overloads and the IKE, SA and PFS Execute overloads.
    ''' </summary>
    Private Shared myDefTcpipGeneral As New DefDetail.CTcpipGeneral
    Private Shared myDefTcpSocket As New DefDetail.CTcpSocket
    Private Shared myDefWindowsNetwork As New DefDetail.CWindowsNetwork
    ''' <summary>
    ''' No Init method in this class replaces this field, so DefDeviceInfoDetail_NetworkFax returns
    ''' the field-initialised instance. It is a different object from myDefNetworkFax in the
    ''' permanent-setting group.
    ''' </summary>
    Private Shared myDefNetworkFaxDetail As New DefDetail.CNetworkFax

    ''' <summary>
    ''' Built by InitDevicePermanentSetting_SMime, with its root and key prefix spelled Smime.
    ''' </summary>
    Private Shared myDefSMime As New DefDetail.CSMime

    ''' <summary>
    ''' Shared by three wrappers: the whole MailReceiveSmtp object, its auth-setting part and its
    ''' domain-info part.
    ''' </summary>
    Private Shared myDefMailReceiveSmtp As New DefDetail.CMailReceiveSmtp
    ''' <summary>
    ''' Read by Executes(CWebDavServerSetting). It is a separate object from myDefWebDavSetting,
    ''' although both concern WebDAV.
    ''' </summary>
    Private Shared myDefWebDavServerSetting As New DefDetail.CWebDavServerSetting
    Private Shared myDefWebDavSetting As New DefDetail.CWebDavSetting
    ''' <summary>
    ''' Replaced by InitDevicePermanentSetting_WebService under root WebServiceSetting.
    ''' </summary>
    Private Shared myDefWebServiceSetting As New DefDetail.CWebServiceSetting

#End Region

#End Region

#Region "デバイス情報(常設設定)"

    ''' <summary>
    ''' Replaced by InitDevicePermanentSetting_Admin and read by Executes(CAdmin).
    ''' </summary>
    Private Shared myDefAdmin As New DefPermanent.CAdmin
    Private Shared myDefDateTime As New DefPermanent.CDateTime
    ''' <summary>
    ''' Only InitDevicePermanentSetting_Fax replaces it, and that method reassigns
    ''' myDefFaxSenderInfo in the same call. So after that method has run, the two fields come from
    ''' the same build.
    ''' </summary>
    Private Shared myDefFax As New DefPermanent.CFax
    ''' <summary>
    ''' Before InitDevicePermanentSetting_Fax runs, this is a standalone instance unrelated to
    ''' myDefFax.
    ''' </summary>
    Private Shared myDefFaxSenderInfo As New DefPermanent.Parameter.Fax.CFaxSenderInfo
    Private Shared myDefPower As New DefPermanent.CPower
    Private Shared myDefScan As New DefPermanent.CScan
    Private Shared myDefWeeklyTimer As New DefPermanent.CWeeklyTimer
    ''' <summary>
    ''' Replaced by InitDevicePermanentSetting_WorkingDayInf from SetWorkingDaySetting.wsdl. The
    ''' property that exposes it is named DefDevicePermanentSetting_WorkingDay.
    ''' </summary>
    Private Shared myDefWorkingDayInf As New DefPermanent.CWorkingDayInf
    ''' <summary>
    ''' Permanent-setting NetworkFax, loaded from NetworkFax(Info).txt. It is not the same object as
    ''' myDefNetworkFaxDetail.
    ''' </summary>
    Private Shared myDefNetworkFax As New DefPermanent.CNetworkFax
    ''' <summary>
    ''' Replaced by InitDevicePermanentSetting_ReferLicence and read by
    ''' Executes(CReferLicenceSetting).
    ''' </summary>
    Private Shared myDefReferLicence As New DefPermanent.CReferLicence
    ''' <summary>
    ''' An Address-namespace definition kept in this group. InitAddress_PageNameList replaces it.
    ''' </summary>
    Private Shared myDefPageName As New DefAddress.CProgramPageName
    Private Shared myDefBox As New DefPermanent.CBox

#End Region

#Region "Shared変数"

    ''' <summary>
    ''' These return the live Shared instance. Changes a caller makes to it affect every later
    ''' validation. A reference taken before an Init call keeps pointing at the replaced object.
    ''' </summary>
    Public Shared ReadOnly Property DefAuth_AuthSetting() As DefAuth.CAuthSetting
        Get
            ' Execute(CAuthSetting), Execute(CAuthenticationServerInfo) and ExecuteDomainName all
            ' go through this getter, so one InitAuth_AuthSetting call changes the rules for all
            ' three.
            Return myDefAuthSetting
        End Get
    End Property

    Public Shared ReadOnly Property DefAuth_AuthSettingServerInfo() As DefAuth.Parameter.AuthSetting.CAuthenticationServerInfo
        Get
            ' Returns the object made by InitAuth_AuthSettingServerInfo. None of the wrappers in
            ' this class read it.
            Return myDefAuthSettingServerInfo
        End Get
    End Property

    Public Shared ReadOnly Property DefAuth_TrackSetting() As DefAuth.CTrackSetting
        Get
            ' Read by the two-argument Execute, which also takes the submitted AuthSetting.
            Return myDefTrackSetting
        End Get
    End Property

    Public Shared ReadOnly Property DefAuth_TrackCounter() As DefAuth.CTrackCounter
        Get
            Return myDefTrackCounter
        End Get
    End Property

    Public Shared ReadOnly Property DefAuth_AuthUserSetting() As DefAuth.CAuthUserSetting
        Get
            Return myDefAuthUserSetting
        End Get
    End Property

    Public Shared ReadOnly Property DefAuth_AuthCounter() As DefAuth.CAuthCounter
        Get
            Return myDefAuthCounter
        End Get
    End Property

    Public Shared ReadOnly Property DefAddress_Abbr() As DefAddress.CAbbr
        Get
            Return myDefAbbr
        End Get
    End Property

    Public Shared ReadOnly Property DefAddress_GroupAbbr() As DefAddress.CGroupAbbr
        Get
            Return myDefGroupAbbr
        End Get
    End Property

    Public Shared ReadOnly Property DefAddress_ProgramKey() As DefAddress.CProgramKey
        Get
            ' Read by Execute(CProgramKey, Boolean). The flag given to InitAddress_ProgramKey does
            ' not change what this returns.
            Return myDefProgramKey
        End Get
    End Property

    Public Shared ReadOnly Property DefDeviceInfoDetail_AppleTalk() As DefDetail.CAppleTalk
        Get
            Return myDefAppleTalk
        End Get
    End Property

    Public Shared ReadOnly Property DefDeviceInfoDetail_Bonjour() As DefDetail.CBonjour
        Get
            Return myDefBonjour
        End Get
    End Property

    Public Shared ReadOnly Property DefDeviceInfoDetail_Filtering() As DefDetail.CFiltering
        Get
            Return myDefFiltering
        End Get
    End Property

    Public Shared ReadOnly Property DefDeviceInfoDetail_FtpClient() As DefDetail.CFtpClient
        Get
            Return myDefFtpClient
        End Get
    End Property

    Public Shared ReadOnly Property DefDeviceInfoDetail_Ipp() As DefDetail.CIpp
        Get
            Return myDefIpp
        End Get
    End Property

    Public Shared ReadOnly Property DefDeviceInfoDetail_Ldap() As DefDetail.CLdap
        Get
            Return myDefLdap
        End Get
    End Property

    Public Shared ReadOnly Property DefDeviceInfoDetail_MailReceive() As DefDetail.CMailReceive
        Get
            Return myDefMailReceive
        End Get
    End Property

    Public Shared ReadOnly Property DefDeviceInfoDetail_MailSend() As DefDetail.CMailSend
        Get
            Return myDefMailSend
        End Get
    End Property

    Public Shared ReadOnly Property DefDeviceInfoDetail_NetWare() As DefDetail.CNetWare
        Get
            Return myDefNetWare
        End Get
    End Property

    Public Shared ReadOnly Property DefDeviceInfoDetail_Ntp() As DefDetail.CNtp
        Get
            Return myDefNtp
        End Get
    End Property

    Public Shared ReadOnly Property DefDeviceInfoDetail_RawPort() As DefDetail.CRawPort
        Get
            Return myDefRawPort
        End Get
    End Property

    Public Shared ReadOnly Property DefDeviceInfoDetail_Snmp() As DefDetail.CSnmp
        Get
            Return myDefSnmp
        End Get
    End Property

    Public Shared ReadOnly Property DefDeviceInfoDetail_System() As DefDetail.CSystem
        Get
            Return myDefSystem
        End Get
    End Property

    Public Shared ReadOnly Property DefDeviceInfoDetail_TcpipGeneral() As DefDetail.CTcpipGeneral
        Get
            Return myDefTcpipGeneral
        End Get
    End Property

    Public Shared ReadOnly Property DefDeviceInfoDetail_TcpSocket() As DefDetail.CTcpSocket
        Get
            Return myDefTcpSocket
        End Get
    End Property

    Public Shared ReadOnly Property DefDeviceInfoDetail_WindowsNetwork() As DefDetail.CWindowsNetwork
        Get
            Return myDefWindowsNetwork
        End Get
    End Property

    Public Shared ReadOnly Property DefDeviceInfoDetail_NetworkFax() As DefDetail.CNetworkFax
        Get
            Return myDefNetworkFaxDetail
        End Get
    End Property

    Public Shared ReadOnly Property DefDeviceInfoDetail_SMime() As DefDetail.CSMime
        Get
            Return myDefSMime
        End Get
    End Property

    Public Shared ReadOnly Property DefDeviceInfoDetail_MailReceiveSmtp() As DefDetail.CMailReceiveSmtp
        Get
            Return myDefMailReceiveSmtp
        End Get
    End Property

    Public Shared ReadOnly Property DefDeviceInfoDetail_WebDavServer() As DefDetail.CWebDavServerSetting
        Get
            Return myDefWebDavServerSetting
        End Get
    End Property

    Public Shared ReadOnly Property DefDeviceInfoDetail_WebDav() As DefDetail.CWebDavSetting
        Get
            Return myDefWebDavSetting
        End Get
    End Property

    Public Shared ReadOnly Property DefDeviceInfoDetail_WebService() As DefDetail.CWebServiceSetting
        Get
            Return myDefWebServiceSetting
        End Get
    End Property

    Public Shared ReadOnly Property DefDevicePermanentSetting_Admin() As DefPermanent.CAdmin
        Get
            Return myDefAdmin
        End Get
    End Property

    Public Shared ReadOnly Property DefDevicePermanentSetting_DateTime() As DefPermanent.CDateTime
        Get
            Return myDefDateTime
        End Get
    End Property

    Public Shared ReadOnly Property DefDevicePermanentSetting_Fax() As DefPermanent.CFax
        Get
            Return myDefFax
        End Get
    End Property

    Public Shared ReadOnly Property DefDevicePermanentSetting_FaxSenderInfo() As DefPermanent.Parameter.Fax.CFaxSenderInfo
        Get
            ' Before InitDevicePermanentSetting_Fax runs, this returns an object with no schema or
            ' file applied. Afterwards it returns the object taken from the current Fax
            ' definition.
            Return myDefFaxSenderInfo
        End Get
    End Property

    Public Shared ReadOnly Property DefDevicePermanentSetting_Power() As DefPermanent.CPower
        Get
            Return myDefPower
        End Get
    End Property

    Public Shared ReadOnly Property DefDevicePermanentSetting_Scan() As DefPermanent.CScan
        Get
            Return myDefScan
        End Get
    End Property

    Public Shared ReadOnly Property DefDevicePermanentSetting_WeeklyTimer() As DefPermanent.CWeeklyTimer
        Get
            Return myDefWeeklyTimer
        End Get
    End Property

    Public Shared ReadOnly Property DefDevicePermanentSetting_WorkingDay() As DefPermanent.CWorkingDayInf
        Get
            Return myDefWorkingDayInf
        End Get
    End Property

    Public Shared ReadOnly Property DefDevicePermanentSetting_NetworkFax() As DefPermanent.CNetworkFax
        Get
            Return myDefNetworkFax
        End Get
    End Property

    Public Shared ReadOnly Property DefDevicePermanentSetting_ReferLicence() As DefPermanent.CReferLicence
        Get
            Return myDefReferLicence
        End Get
    End Property

    Public Shared ReadOnly Property DefDevicePermanentSetting_Box() As DefPermanent.CBox
        Get
            Return myDefBox
        End Get
    End Property

    Public Shared ReadOnly Property DefAddress_PageName() As DefAddress.CProgramPageName
        Get
            ' Read by Executes(CProgramPageName).
            Return myDefPageName
        End Get
    End Property

    ''' <summary>
    ''' The error fields are Shared, so there is one set per process. A caller reads whatever the
    ''' most recent validation, or exception, left in them.
    ''' </summary>
    Public Shared Property ErrorStatus() As ERR_STATUS
        Get
            ' Apart from this setter, only the wrappers' Catch blocks write myErrorStatus, and
            ' they always write ERR_STATUS.System. No wrapper clears it before calling a
            ' validator, so a True result does not by itself reset the status.
            Return myErrorStatus
        End Get
        Set(ByVal value As ERR_STATUS)
            myErrorStatus = value
        End Set
    End Property

    Public Shared Property ErrorFormatPatternValue() As String
        Get
            ' A String, so it is Nothing until some caller sets it. Nothing else in this class
            ' reads or writes it.
            Return myErrorFormatPatternValue
        End Get
        Set(ByVal value As String)
            myErrorFormatPatternValue = value
        End Set
    End Property

    Public Shared Property ErrorArrayPoint() As Integer
        Get
            ' An Integer, so it is 0 until set. This class does not change it itself.
            Return myErrorArrayPoint
        End Get
        Set(ByVal value As Integer)
            myErrorArrayPoint = value
        End Set
    End Property

    ''' <summary>
    ''' The setter replaces the list object itself. Anyone who kept the old reference no longer sees
    ''' errors added afterwards.
    ''' </summary>
    Public Shared Property ErrorLists() As ArrayList
        Get
            ' Starts as an empty ArrayList created with the class. The getter returns a list, not
            ' Nothing, unless a caller stores Nothing through the setter.
            Return myErrorLists
        End Get
        Set(ByVal value As ArrayList)
            myErrorLists = value
        End Set
    End Property

#Region "認証設定"

    Public Shared Property ErrorItem_AUTH_SETTING() As AUTH_SETTING
        Get
            Return myErrorItem_AUTH_SETTING
        End Get
        Set(ByVal value As Constant.Fixed.AUTH_SETTING)
            ' VB requires the Set parameter to have exactly the property's type, so
            ' Constant.Fixed.AUTH_SETTING and the imported AUTH_SETTING name the same enum. The
            ' same holds for the other setters written this way.
            myErrorItem_AUTH_SETTING = value
        End Set
    End Property

    Public Shared Property ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO() As AUTH_SETTING_AUTHENTICATION_SERVER_INFO
        Get
            Return myErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO
        End Get
        Set(ByVal value As Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO)
            myErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO = value
        End Set
    End Property

    Public Shared Property ErrorItem_TRACK_SETTING() As TRACK_SETTING
        Get
            Return myErrorItem_TRACK_SETTING
        End Get
        Set(ByVal value As Constant.Fixed.TRACK_SETTING)
            myErrorItem_TRACK_SETTING = value
        End Set
    End Property

    Public Shared Property ErrorItem_TRACK_COUNTER() As TRACK_COUNTER
        Get
            Return myErrorItem_TRACK_COUNTER
        End Get
        Set(ByVal value As Constant.Fixed.TRACK_COUNTER)
            myErrorItem_TRACK_COUNTER = value
        End Set
    End Property

    Public Shared Property ErrorItem_AUTH_USER_SETTING() As AUTH_USER_SETTING
        Get
            Return myErrorItem_AUTH_USER_SETTING
        End Get
        Set(ByVal value As Constant.Fixed.AUTH_USER_SETTING)
            myErrorItem_AUTH_USER_SETTING = value
        End Set
    End Property

    Public Shared Property ErrorItem_AUTH_COUNTER() As AUTH_COUNTER
        Get
            Return myErrorItem_AUTH_COUNTER
        End Get
        Set(ByVal value As Constant.Fixed.AUTH_COUNTER)
            myErrorItem_AUTH_COUNTER = value
        End Set
    End Property

#End Region

#Region "アドレス帳"

    Public Shared Property ErrorItem_ABBR() As ABBR
        Get
            Return myErrorItem_ABBR
        End Get
        Set(ByVal value As Constant.Fixed.ABBR)
            myErrorItem_ABBR = value
        End Set
    End Property

    Public Shared Property ErrorItem_GROUP_ABBR() As GROUP_ABBR
        Get
            Return myErrorItem_GROUP_ABBR
        End Get
        Set(ByVal value As Constant.Fixed.GROUP_ABBR)
            myErrorItem_GROUP_ABBR = value
        End Set
    End Property

#End Region

    Public Shared Property ErrorItem_SCAN() As SCAN
        Get
            Return myErrorItem_Scan
        End Get
        Set(ByVal value As SCAN)
            myErrorItem_Scan = value
        End Set
    End Property
    Public Shared Property ErrorItem_FAX() As FAX
        Get
            Return myErrorItem_Fax
        End Get
        Set(ByVal value As FAX)
            myErrorItem_Fax = value
        End Set
    End Property
    ''' <summary>
    ''' This is qualified for the same reason as the field: an unqualified SYSTEM resolves to the
    ''' System namespace.
    ''' </summary>
    Public Shared Property ErrorItem_SYSTEM() As Constant.Fixed.SYSTEM
        Get
            Return myErrorItem_System
        End Get
        Set(ByVal value As Constant.Fixed.SYSTEM)
            myErrorItem_System = value
        End Set
    End Property
    Public Shared Property ErrorItem_TCPIP_GENERAL_IPSEC() As TCPIP_GENERAL_IPSEC
        Get
            Return myErrorItem_TCPIP_GENERAL_IPSEC
        End Get
        Set(ByVal value As TCPIP_GENERAL_IPSEC)
            myErrorItem_TCPIP_GENERAL_IPSEC = value
        End Set
    End Property
    Public Shared Property ErrorItem_MAIL_RECEIVE_SMTP() As MAIL_RECEIVE_SMTP
        Get
            Return myErrorItem_MAIL_RECEIVE_SMTP
        End Get
        Set(ByVal value As MAIL_RECEIVE_SMTP)
            myErrorItem_MAIL_RECEIVE_SMTP = value
        End Set
    End Property
    Public Shared Property ErrorItem_WEBDAVSERVER() As WEBDAVSERVER
        Get
            Return myErrorItem_WEBDAVSERVER
        End Get
        Set(ByVal value As Constant.Fixed.WEBDAVSERVER)
            myErrorItem_WEBDAVSERVER = value
        End Set
    End Property
    Public Shared Property ErrorItem_WEBDAV() As WEBDAV
        Get
            Return myErrorItem_WEBDAV
        End Get
        Set(ByVal value As WEBDAV)
            myErrorItem_WEBDAV = value
        End Set
    End Property
    Public Shared Property ErrorItem_WEBSERVICE() As WEBSERVICE
        Get
            Return myErrorItem_WEBSERVICE
        End Get
        Set(ByVal value As WEBSERVICE)
            myErrorItem_WEBSERVICE = value
        End Set
    End Property

#End Region

#Region "初期化処理"

    ''' <summary>
    ''' Definitions already built are not touched here. After a change of folder or market area,
    ''' each InitXxx method has to be called again before its new files are used.
    ''' </summary>
    Public Shared Sub Init(ByVal strDataFolderPath As String, ByVal strMarketArea As String, ByVal blnIsLocalFileManagement As Boolean, ByVal strHostAddress As String)

        DefineFileController.Init(strDataFolderPath, strMarketArea)
        ' DefineFileController.Init must come before SetWSDLFile and before any Init method below,
        ' because both file lookups depend on it. strHostAddress is used only when the definitions
        ' are not managed as local files.
        If blnIsLocalFileManagement = False Then
            ' ローカルファイルでの管理ではない場合
            DefineFileController.SetWSDLFile(strHostAddress)
        End If

    End Sub

#Region "認証設定"

    ''' <summary>
    ''' Until this runs, all three AuthSetting-based wrappers compare against the plain New
    ''' instance.
    ''' </summary>
    Public Shared Sub InitAuth_AuthSetting()

        Dim objPsDescriptionData = New CDescriptionDataInfo("SetDevicePermanentSetting_Authentication.wsdl")
        ' mySchemas is Shared and is the only input setSchemaToObjects reads. It must be
        ' reassigned here, immediately before that call, in every Init method. Otherwise items get
        ' elements from whichever description was searched last. The same ordering holds for every
        ' Init method below.
        mySchemas = objPsDescriptionData.SearchSehemas("AuthSetting")

        ' The definition object is rebuilt on each call. The schema is attached first, then the
        ' market-area file is applied. File lines whose key matches no CDefineItem are ignored
        ' without error.
        myDefAuthSetting = New DefAuth.CAuthSetting
        ' Item paths here start without the root. A CDefineItem reached through property P of the
        ' definition is looked up in mySchemas as "P'", the name after
        ' NamingConverter.openAPIToPSDA.
        setSchemaToObjects(myDefAuthSetting)
        ' File keys, by contrast, carry the root as their first segment, so the same item is
        ' matched by the key "AuthSetting.P'". The schema path and the file key for one item
        ' differ by that prefix.
        setFileToObjects(myDefAuthSetting, "AuthSetting", "AuthSetting.txt")

    End Sub

    ''' <summary>
    ''' Copy is called on the object inside the current AuthSetting definition. A Nothing anywhere
    ''' along AuthMode.ServerSetting.AuthenticationServerInfoList throws straight out of this
    ''' method, because there is no Try here.
    ''' </summary>
    Public Shared Sub InitAuth_AuthSettingServerInfo()

        ' This reads from myDefAuthSetting, so InitAuth_AuthSetting must run first. Before that,
        ' it reads the field-initialised instance, which has had no schema or file applied. It is
        ' not refreshed when InitAuth_AuthSetting runs again.
        myDefAuthSettingServerInfo = myDefAuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.AuthenticationServerInfo.Copy()

    End Sub

    ''' <summary>
    ''' Root and key prefix are both "Track", not "TrackSetting", so lines in Track.txt begin with
    ''' "Track.". The description is SetTrackSetting.wsdl.
    ''' </summary>
    Public Shared Sub InitAuth_TrackSetting()

        Dim objPsDescriptionData = New CDescriptionDataInfo("SetTrackSetting.wsdl")
        mySchemas = objPsDescriptionData.SearchSehemas("Track")

        myDefTrackSetting = New DefAuth.CTrackSetting
        setSchemaToObjects(myDefTrackSetting)
        setFileToObjects(myDefTrackSetting, "Track", "Track.txt")

    End Sub

    ''' <summary>
    ''' Same schema-then-file sequence, with root "TrackCounter" for both the description search and
    ''' the keys in TrackCounter.txt.
    ''' </summary>
    Public Shared Sub InitAuth_TrackCounter()

        Dim objPsDescriptionData = New CDescriptionDataInfo("SetTrackCounter.wsdl")
        mySchemas = objPsDescriptionData.SearchSehemas("TrackCounter")

        myDefTrackCounter = New DefAuth.CTrackCounter
        setSchemaToObjects(myDefTrackCounter)
        setFileToObjects(myDefTrackCounter, "TrackCounter", "TrackCounter.txt")

    End Sub

    ''' <summary>
    ''' The description file is SetUserAuthSetting.wsdl, while the root and key prefix are
    ''' "AuthUserSetting".
    ''' </summary>
    Public Shared Sub InitAuth_AuthUserSetting()

        Dim objPsDescriptionData = New CDescriptionDataInfo("SetUserAuthSetting.wsdl")
        mySchemas = objPsDescriptionData.SearchSehemas("AuthUserSetting")

        myDefAuthUserSetting = New DefAuth.CAuthUserSetting
        setSchemaToObjects(myDefAuthUserSetting)
        setFileToObjects(myDefAuthUserSetting, "AuthUserSetting", "AuthUserSetting.txt")

    End Sub

    ''' <summary>
    ''' Root "AuthCounter" is used for both the schema search and the AuthCounter.txt keys.
    ''' </summary>
    Public Shared Sub InitAuth_AuthCounter()

        Dim objPsDescriptionData = New CDescriptionDataInfo("SetAuthCounter.wsdl")
        mySchemas = objPsDescriptionData.SearchSehemas("AuthCounter")

        myDefAuthCounter = New DefAuth.CAuthCounter
        setSchemaToObjects(myDefAuthCounter)
        setFileToObjects(myDefAuthCounter, "AuthCounter", "AuthCounter.txt")

    End Sub

#End Region

#Region "アドレス帳"

    Public Shared Sub InitAddress_Abbr(ByVal IsPrefixSuffix As Boolean)

        Dim objPsDescriptionData = New CDescriptionDataInfo("SetAbbr.wsdl")
        mySchemas = objPsDescriptionData.SearchSehemas("Abbr")

        myDefAbbr = New DefAddress.CAbbr
        setSchemaToObjects(myDefAbbr)
        setFileToObjects(myDefAbbr, "Abbr", "Abbr.txt")

    End Sub

    Public Shared Sub InitAddress_GroupAbbr()

        Dim objPsDescriptionData = New CDescriptionDataInfo("SetGroupAbbr.wsdl")
        ' Here the schema root and the file-key prefix are both TypeAppReqSetGroupAbbr. Lines in
        ' GroupAbbr.txt must start with that name, not with GroupAbbr.
        mySchemas = objPsDescriptionData.SearchSehemas("TypeAppReqSetGroupAbbr")

        ' A new CGroupAbbr is built before the schema is applied. Items that no line in
        ' GroupAbbr.txt matches keep what the new object and its schema give them, not values from
        ' an earlier load.
        myDefGroupAbbr = New DefAddress.CGroupAbbr
        setSchemaToObjects(myDefGroupAbbr)
        setFileToObjects(myDefGroupAbbr, "TypeAppReqSetGroupAbbr", "GroupAbbr.txt")

    End Sub

#End Region

#Region "プログラムキー"

    ''' <summary>
    ''' Searched under root "ProgramKey" in SetProgramKey_ProgramKey.wsdl. Keys in ProgramKey.txt
    ''' begin with "ProgramKey.".
    ''' </summary>
    Public Shared Sub InitAddress_ProgramKey(ByVal IsPrefixSuffix As Boolean)

        Dim objPsDescriptionData = New CDescriptionDataInfo("SetProgramKey_ProgramKey.wsdl")
        mySchemas = objPsDescriptionData.SearchSehemas("ProgramKey")

        myDefProgramKey = New DefAddress.CProgramKey
        setSchemaToObjects(myDefProgramKey)
        setFileToObjects(myDefProgramKey, "ProgramKey", "ProgramKey.txt")

    End Sub

#End Region

#Region "デバイス情報(詳細)"

#Region "ネットワーク"

    ''' <summary>
    ''' Root "AppleTalk" is used for the schema search and for the keys in AppleTalk.txt.
    ''' </summary>
    Public Shared Sub InitDevicePermanentSetting_AppleTalk()

        Dim objPsDescriptionData = New CDescriptionDataInfo("SetDeviceInfoDetail_AppleTalk.wsdl")
        mySchemas = objPsDescriptionData.SearchSehemas("AppleTalk")

        myDefAppleTalk = New DefDetail.CAppleTalk
        setSchemaToObjects(myDefAppleTalk)
        setFileToObjects(myDefAppleTalk, "AppleTalk", "AppleTalk.txt")

    End Sub

    ''' <summary>
    ''' Root "Bonjour"; keys in Bonjour.txt begin with "Bonjour.".
    ''' </summary>
    Public Shared Sub InitDevicePermanentSetting_Bonjour()

        Dim objPsDescriptionData = New CDescriptionDataInfo("SetDeviceInfoDetail_Bonjour.wsdl")
        mySchemas = objPsDescriptionData.SearchSehemas("Bonjour")

        myDefBonjour = New DefDetail.CBonjour
        setSchemaToObjects(myDefBonjour)
        setFileToObjects(myDefBonjour, "Bonjour", "Bonjour.txt")

    End Sub

    ''' <summary>
    ''' Root "Filtering". The object built here is what the CIPFiltering wrapper checks against.
    ''' </summary>
    Public Shared Sub InitDevicePermanentSetting_Filtering()

        Dim objPsDescriptionData = New CDescriptionDataInfo("SetDeviceInfoDetail_Filtering.wsdl")
        mySchemas = objPsDescriptionData.SearchSehemas("Filtering")

        myDefFiltering = New DefDetail.CFiltering
        setSchemaToObjects(myDefFiltering)
        setFileToObjects(myDefFiltering, "Filtering", "Filtering.txt")

    End Sub

    ''' <summary>
    ''' Root "FtpClient" for both lookups.
    ''' </summary>
    Public Shared Sub InitDevicePermanentSetting_FtpClient()

        Dim objPsDescriptionData = New CDescriptionDataInfo("SetDeviceInfoDetail_FtpClient.wsdl")
        mySchemas = objPsDescriptionData.SearchSehemas("FtpClient")

        myDefFtpClient = New DefDetail.CFtpClient
        setSchemaToObjects(myDefFtpClient)
        setFileToObjects(myDefFtpClient, "FtpClient", "FtpClient.txt")

    End Sub

    ''' <summary>
    ''' Root "Ipp"; keys in Ipp.txt begin with "Ipp.".
    ''' </summary>
    Public Shared Sub InitDevicePermanentSetting_Ipp()

        Dim objPsDescriptionData = New CDescriptionDataInfo("SetDeviceInfoDetail_Ipp.wsdl")
        mySchemas = objPsDescriptionData.SearchSehemas("Ipp")

        myDefIpp = New DefDetail.CIpp
        setSchemaToObjects(myDefIpp)
        setFileToObjects(myDefIpp, "Ipp", "Ipp.txt")

    End Sub

    ''' <summary>
    ''' Root "Ldap" for both the schema and the file keys.
    ''' </summary>
    Public Shared Sub InitDevicePermanentSetting_Ldap()

        Dim objPsDescriptionData = New CDescriptionDataInfo("SetDeviceInfoDetail_Ldap.wsdl")
        mySchemas = objPsDescriptionData.SearchSehemas("Ldap")

        myDefLdap = New DefDetail.CLdap
        setSchemaToObjects(myDefLdap)
        setFileToObjects(myDefLdap, "Ldap", "Ldap.txt")

    End Sub

    ''' <summary>
    ''' Root "MailReceive". It is separate from the MailReceiveSmtp definition, which has its own
    ''' Init method.
    ''' </summary>
    Public Shared Sub InitDevicePermanentSetting_MailReceive()

        Dim objPsDescriptionData = New CDescriptionDataInfo("SetDeviceInfoDetail_MailReceive.wsdl")
        mySchemas = objPsDescriptionData.SearchSehemas("MailReceive")

        myDefMailReceive = New DefDetail.CMailReceive
        setSchemaToObjects(myDefMailReceive)
        setFileToObjects(myDefMailReceive, "MailReceive", "MailReceive.txt")

    End Sub

    ''' <summary>
    ''' Root "MailSend" for both lookups.
    ''' </summary>
    Public Shared Sub InitDevicePermanentSetting_MailSend()

        Dim objPsDescriptionData = New CDescriptionDataInfo("SetDeviceInfoDetail_MailSend.wsdl")
        mySchemas = objPsDescriptionData.SearchSehemas("MailSend")

        myDefMailSend = New DefDetail.CMailSend
        setSchemaToObjects(myDefMailSend)
        setFileToObjects(myDefMailSend, "MailSend", "MailSend.txt")

    End Sub

    ''' <summary>
    ''' The description is named with Netware, while the root passed to SearchSehemas and the key
    ''' prefix in NetWare.txt are both "NetWare".
    ''' </summary>
    Public Shared Sub InitDevicePermanentSetting_NetWare()

        Dim objPsDescriptionData = New CDescriptionDataInfo("SetDeviceInfoDetail_Netware.wsdl")
        mySchemas = objPsDescriptionData.SearchSehemas("NetWare")

        myDefNetWare = New DefDetail.CNetWare
        setSchemaToObjects(myDefNetWare)
        setFileToObjects(myDefNetWare, "NetWare", "NetWare.txt")

    End Sub

    ''' <summary>
    ''' Root "Ntp" for both lookups.
    ''' </summary>
    Public Shared Sub InitDevicePermanentSetting_Ntp()

        Dim objPsDescriptionData = New CDescriptionDataInfo("SetDeviceInfoDetail_Ntp.wsdl")
        mySchemas = objPsDescriptionData.SearchSehemas("Ntp")

        myDefNtp = New DefDetail.CNtp
        setSchemaToObjects(myDefNtp)
        setFileToObjects(myDefNtp, "Ntp", "Ntp.txt")

    End Sub

    ''' <summary>
    ''' Root "RawPort" for both lookups.
    ''' </summary>
    Public Shared Sub InitDevicePermanentSetting_RawPort()

        Dim objPsDescriptionData = New CDescriptionDataInfo("SetDeviceInfoDetail_RawPort.wsdl")
        mySchemas = objPsDescriptionData.SearchSehemas("RawPort")

        myDefRawPort = New DefDetail.CRawPort
        setSchemaToObjects(myDefRawPort)
        setFileToObjects(myDefRawPort, "RawPort", "RawPort.txt")

    End Sub

    ''' <summary>
    ''' Root "Snmp" for both lookups.
    ''' </summary>
    Public Shared Sub InitDevicePermanentSetting_Snmp()

        Dim objPsDescriptionData = New CDescriptionDataInfo("SetDeviceInfoDetail_Snmp.wsdl")
        mySchemas = objPsDescriptionData.SearchSehemas("Snmp")

        myDefSnmp = New DefDetail.CSnmp
        setSchemaToObjects(myDefSnmp)
        setFileToObjects(myDefSnmp, "Snmp", "Snmp.txt")

    End Sub

    ''' <summary>
    ''' Root "System" for the schema search. The file name differs, as noted below.
    ''' </summary>
    Public Shared Sub InitDevicePermanentSetting_System()

        Dim objPsDescriptionData = New CDescriptionDataInfo("SetDeviceInfoDetail_System.wsdl")
        mySchemas = objPsDescriptionData.SearchSehemas("System")

        myDefSystem = New DefDetail.CSystem
        setSchemaToObjects(myDefSystem)
        ' The file name differs from the root name. The keys inside it still start with "System".
        setFileToObjects(myDefSystem, "System", "System(Info).txt")

    End Sub

    ''' <summary>
    ''' Root "TcpipGeneral". The one definition built here is shared by six wrappers, so rerunning
    ''' this method changes all of them at once.
    ''' </summary>
    Public Shared Sub InitDevicePermanentSetting_TcpipGeneral()

        Dim objPsDescriptionData = New CDescriptionDataInfo("SetDeviceInfoDetail_TcpipGeneral.wsdl")
        mySchemas = objPsDescriptionData.SearchSehemas("TcpipGeneral")

        myDefTcpipGeneral = New DefDetail.CTcpipGeneral
        setSchemaToObjects(myDefTcpipGeneral)
        setFileToObjects(myDefTcpipGeneral, "TcpipGeneral", "TcpipGeneral.txt")

    End Sub

    ''' <summary>
    ''' Root "TcpSocket". The validator for this definition also receives a device object.
    ''' </summary>
    Public Shared Sub InitDevicePermanentSetting_TcpSocket()

        Dim objPsDescriptionData = New CDescriptionDataInfo("SetDeviceInfoDetail_TcpSocket.wsdl")
        mySchemas = objPsDescriptionData.SearchSehemas("TcpSocket")

        myDefTcpSocket = New DefDetail.CTcpSocket
        setSchemaToObjects(myDefTcpSocket)
        setFileToObjects(myDefTcpSocket, "TcpSocket", "TcpSocket.txt")

    End Sub

    ''' <summary>
    ''' Root "WindowsNetwork" for both lookups.
    ''' </summary>
    Public Shared Sub InitDevicePermanentSetting_WindowsNetwork()

        Dim objPsDescriptionData = New CDescriptionDataInfo("SetDeviceInfoDetail_WindowsNetwork.wsdl")
        mySchemas = objPsDescriptionData.SearchSehemas("WindowsNetwork")

        myDefWindowsNetwork = New DefDetail.CWindowsNetwork
        setSchemaToObjects(myDefWindowsNetwork)
        setFileToObjects(myDefWindowsNetwork, "WindowsNetwork", "WindowsNetwork.txt")

    End Sub

    ''' <summary>
    ''' Root and key prefix are "Smime" with a lowercase m, matching neither the SMime method name
    ''' nor the CSMime type. Key comparisons use VB string =, which is case-sensitive under Option
    ''' Compare Binary.
    ''' </summary>
    Public Shared Sub InitDevicePermanentSetting_SMime()
        Dim objPsDescriptionData = New CDescriptionDataInfo("SetDeviceInfoDetail_Smime.wsdl")
        mySchemas = objPsDescriptionData.SearchSehemas("Smime")

        myDefSMime = New DefDetail.CSMime
        setSchemaToObjects(myDefSMime)
        setFileToObjects(myDefSMime, "Smime", "Smime.txt")
    End Sub

    ''' <summary>
    ''' Root "MailReceiveSmtp". This one definition backs three wrappers.
    ''' </summary>
    Public Shared Sub InitDevicePermanentSetting_MailReceiveSmtp()

        Dim objPsDescriptionData = New CDescriptionDataInfo("SetDeviceInfoDetail_MailReceiveSmtp.wsdl")
        mySchemas = objPsDescriptionData.SearchSehemas("MailReceiveSmtp")

        myDefMailReceiveSmtp = New DefDetail.CMailReceiveSmtp
        setSchemaToObjects(myDefMailReceiveSmtp)
        setFileToObjects(myDefMailReceiveSmtp, "MailReceiveSmtp", "MailReceiveSmtp.txt")

    End Sub

    Public Shared Sub InitDevicePermanentSetting_WebDavServerSetting()

        ' The WebDAV server definition is read from the Http description, not from the WebDav one
        ' used by InitDevicePermanentSetting_WebDav.
        Dim objPsDescriptionData = New CDescriptionDataInfo("SetDeviceInfoDetail_Http.wsdl")
        mySchemas = objPsDescriptionData.SearchSehemas("WebDavServerSetting")

        myDefWebDavServerSetting = New DefDetail.CWebDavServerSetting()
        setSchemaToObjects(myDefWebDavServerSetting)
        setFileToObjects(myDefWebDavServerSetting, "WebDavServerSetting", "WebDavServerSetting.txt")

    End Sub

    ''' <summary>
    ''' The root is "WebDavSetting", and the keys in WebDavSetting.txt begin with that name, not
    ''' with "WebDav".
    ''' </summary>
    Public Shared Sub InitDevicePermanentSetting_WebDav()

        Dim objPsDescriptionData = New CDescriptionDataInfo("SetDeviceInfoDetail_WebDav.wsdl")
        mySchemas = objPsDescriptionData.SearchSehemas("WebDavSetting")

        myDefWebDavSetting = New DefDetail.CWebDavSetting()
        setSchemaToObjects(myDefWebDavSetting)
        setFileToObjects(myDefWebDavSetting, "WebDavSetting", "WebDavSetting.txt")

    End Sub

    ''' <summary>
    ''' Root "WebServiceSetting" for both lookups.
    ''' </summary>
    Public Shared Sub InitDevicePermanentSetting_WebService()

        Dim objPsDescriptionData = New CDescriptionDataInfo("SetDeviceInfoDetail_WebService.wsdl")
        mySchemas = objPsDescriptionData.SearchSehemas("WebServiceSetting")

        myDefWebServiceSetting = New DefDetail.CWebServiceSetting
        setSchemaToObjects(myDefWebServiceSetting)
        setFileToObjects(myDefWebServiceSetting, "WebServiceSetting", "WebServiceSetting.txt")

    End Sub


#End Region

#Region "常設設定"

    ''' <summary>
    ''' Root "Admin" for both lookups.
    ''' </summary>
    Public Shared Sub InitDevicePermanentSetting_Admin()

        Dim objPsDescriptionData = New CDescriptionDataInfo("SetDevicePermanentSetting_Admin.wsdl")
        mySchemas = objPsDescriptionData.SearchSehemas("Admin")

        myDefAdmin = New DefPermanent.CAdmin
        setSchemaToObjects(myDefAdmin)
        setFileToObjects(myDefAdmin, "Admin", "Admin.txt")

    End Sub

    ''' <summary>
    ''' The DateTime definition has its own description and file, like every other Init method. It
    ''' is validated through Executes(CDateTimeSetting).
    ''' </summary>
    Public Shared Sub InitDevicePermanentSetting_DateTime()

        Dim objPsDescriptionData = New CDescriptionDataInfo("SetDevicePermanentSetting_DateTime.wsdl")
        mySchemas = objPsDescriptionData.SearchSehemas("DateTime")

        myDefDateTime = New DefPermanent.CDateTime
        setSchemaToObjects(myDefDateTime)
        setFileToObjects(myDefDateTime, "DateTime", "DateTime.txt")

    End Sub

    ''' <summary>
    ''' The Fax definition is built first and the sender-info field is taken from it afterwards, so
    ''' both come from the same build.
    ''' </summary>
    Public Shared Sub InitDevicePermanentSetting_Fax()

        Dim objPsDescriptionData = New CDescriptionDataInfo("SetDevicePermanentSetting_Fax.wsdl")
        mySchemas = objPsDescriptionData.SearchSehemas("Fax")

        myDefFax = New DefPermanent.CFax
        setSchemaToObjects(myDefFax)
        setFileToObjects(myDefFax, "Fax", "Fax.txt")

        ' The sender-info definition is taken only after the schema and file have been applied to
        ' myDefFax. It is set only here, so Execute(CFaxSenderInfo) depends on
        ' InitDevicePermanentSetting_Fax having run.
        myDefFaxSenderInfo = myDefFax.FaxSender.FaxSenderInfoList.FaxSenderInfo
    End Sub

    ''' <summary>
    ''' Root "Power" for both lookups.
    ''' </summary>
    Public Shared Sub InitDevicePermanentSetting_Power()

        Dim objPsDescriptionData = New CDescriptionDataInfo("SetDevicePermanentSetting_Power.wsdl")
        mySchemas = objPsDescriptionData.SearchSehemas("Power")

        myDefPower = New DefPermanent.CPower
        setSchemaToObjects(myDefPower)
        setFileToObjects(myDefPower, "Power", "Power.txt")

    End Sub

    ''' <summary>
    ''' Root "Scan". The object built here serves both Execute(CScan) and Executes(CScan).
    ''' </summary>
    Public Shared Sub InitDevicePermanentSetting_Scan()

        Dim objPsDescriptionData = New CDescriptionDataInfo("SetDevicePermanentSetting_Scan.wsdl")
        mySchemas = objPsDescriptionData.SearchSehemas("Scan")

        myDefScan = New DefPermanent.CScan
        setSchemaToObjects(myDefScan)
        setFileToObjects(myDefScan, "Scan", "Scan.txt")

    End Sub

    ''' <summary>
    ''' Root "WeeklyTimer" for both lookups.
    ''' </summary>
    Public Shared Sub InitDevicePermanentSetting_WeeklyTimer()

        Dim objPsDescriptionData = New CDescriptionDataInfo("SetDevicePermanentSetting_WeeklyTimer.wsdl")
        mySchemas = objPsDescriptionData.SearchSehemas("WeeklyTimer")

        myDefWeeklyTimer = New DefPermanent.CWeeklyTimer
        setSchemaToObjects(myDefWeeklyTimer)
        setFileToObjects(myDefWeeklyTimer, "WeeklyTimer", "WeeklyTimer.txt")

    End Sub

    Public Shared Sub InitDevicePermanentSetting_WorkingDayInf()

        Dim objPsDescriptionData = New CDescriptionDataInfo("SetWorkingDaySetting.wsdl")
        ' The keys in WorkingDaySetting.txt must start with TypeAppReqSetWorkingDaySetting, the
        ' same root searched in the description.
        mySchemas = objPsDescriptionData.SearchSehemas("TypeAppReqSetWorkingDaySetting")

        myDefWorkingDayInf = New DefPermanent.CWorkingDayInf
        setSchemaToObjects(myDefWorkingDayInf)
        setFileToObjects(myDefWorkingDayInf, "TypeAppReqSetWorkingDaySetting", "WorkingDaySetting.txt")

    End Sub

    ''' <summary>
    ''' Root "NetworkFax" for the permanent NetworkFax definition. The detail NetworkFax field is
    ''' not touched.
    ''' </summary>
    Public Shared Sub InitDevicePermanentSetting_NetworkFax()

        Dim objPsDescriptionData = New CDescriptionDataInfo("SetDevicePermanentSetting_NetworkFax.wsdl")
        mySchemas = objPsDescriptionData.SearchSehemas("NetworkFax")

        myDefNetworkFax = New DefPermanent.CNetworkFax
        setSchemaToObjects(myDefNetworkFax)
        ' The file name differs from the root name. The keys inside it start with "NetworkFax".
        setFileToObjects(myDefNetworkFax, "NetworkFax", "NetworkFax(Info).txt")

    End Sub

    ''' <summary>
    ''' Root "ReferLicence" for both lookups.
    ''' </summary>
    Public Shared Sub InitDevicePermanentSetting_ReferLicence()

        Dim objPsDescriptionData = New CDescriptionDataInfo("SetDevicePermanentSetting_ReferLicence.wsdl")
        mySchemas = objPsDescriptionData.SearchSehemas("ReferLicence")

        myDefReferLicence = New DefPermanent.CReferLicence
        setSchemaToObjects(myDefReferLicence)
        setFileToObjects(myDefReferLicence, "ReferLicence", "ReferLicence.txt")

    End Sub


    ''' <summary>
    ''' This is the only Init method in this region that builds an Address-namespace definition. It
    ''' follows the same schema-then-file order.
    ''' </summary>
    Public Shared Sub InitAddress_PageNameList()

        Dim objPsDescriptionData = New CDescriptionDataInfo("SetProgramPageName.wsdl")
        ' The keys in ProgramPageNameSetting.txt must start with TypeAppReqSetProgramPageName.
        mySchemas = objPsDescriptionData.SearchSehemas("TypeAppReqSetProgramPageName")

        ' Replaces the page-name definition read by Executes(CProgramPageName).
        myDefPageName = New DefAddress.CProgramPageName
        setSchemaToObjects(myDefPageName)
        setFileToObjects(myDefPageName, "TypeAppReqSetProgramPageName", "ProgramPageNameSetting.txt")

    End Sub


#End Region

#End Region

#End Region

#Region "検証処理"

#Region "認証設定.認証設定"

    ''' <summary>
    ''' Every Execute and Executes wrapper follows this pattern. Any exception from the validator is
    ''' dropped, ErrorStatus is set to System, and False is returned. A False from a check that
    ''' failed normally looks the same, so ErrorStatus is the only way to tell the two apart.
    ''' </summary>
    Public Shared Function Execute(ByVal objCheckObject As DevUserAuth.CAuthSetting) As Boolean
        Try

            ' The definition is fetched through the property at call time. An Init call between
            ' two validations therefore changes the rules used by the second one.
            Return Valid.UserAuth.AuthSetting.Valid(objCheckObject, DefAuth_AuthSetting)

        Catch ex As Exception
            ' The Catch takes every exception type, including ones thrown while the definition is
            ' read through its property.
            myErrorStatus = ERR_STATUS.System
            Return False
        End Try
    End Function

    Public Shared Function Execute(ByVal objCheckObject As DevUserAuth.Parameter.CAuthenticationServerInfo) As Boolean
        Try

            ' This checks against the server info inside the current AuthSetting definition. It
            ' does not use DefAuth_AuthSettingServerInfo, so it reflects the latest
            ' InitAuth_AuthSetting even if InitAuth_AuthSettingServerInfo has not been rerun.
            Return Valid.UserAuth.AuthenticationServerInfo.Valid(objCheckObject, DefAuth_AuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.AuthenticationServerInfo)

        Catch ex As Exception
            ' A Nothing anywhere along the AuthMode path of the definition throws inside the Try.
            ' It therefore also ends as ERR_STATUS.System and False.
            myErrorStatus = ERR_STATUS.System
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Takes a bare domain-name string rather than an object. The string is handed to
    ''' ValidDomainName unchanged, Nothing included.
    ''' </summary>
    Public Shared Function ExecuteDomainName(ByVal strDomainName As String) As Boolean
        Try
            Return Valid.UserAuth.AuthSetting.ValidDomainName(strDomainName, DefAuth_AuthSetting)

        Catch ex As Exception
            myErrorStatus = ERR_STATUS.System
            Return False
        End Try
    End Function

#End Region


#Region "認証設定.トラック設定"

    Public Shared Function Execute(ByVal objAuthSetting As DevUserAuth.CAuthSetting, ByVal objCheckObject As DevUserAuth.Parameter.CTrackSetting) As Boolean
        Try

            ' The track-setting check also receives the submitted AuthSetting, so rules here can
            ' depend on the authentication values sent in the same request.
            Return Valid.UserAuth.TrackSetting.Valid(objAuthSetting, objCheckObject, DefAuth_TrackSetting)

        Catch ex As Exception
            myErrorStatus = ERR_STATUS.System
            Return False
        End Try
    End Function

    ''' <summary>
    ''' On success the validator's Boolean is returned unchanged; this wrapper adds nothing to
    ''' ErrorLists itself.
    ''' </summary>
    Public Shared Function Execute(ByVal objCheckObject As DevUserAuth.Parameter.CTrackCounter) As Boolean
        Try

            Return Valid.UserAuth.TrackCounter.Valid(objCheckObject, DefAuth_TrackCounter)

        Catch ex As Exception
            myErrorStatus = ERR_STATUS.System
            Return False
        End Try
    End Function

#End Region

#Region "認証設定.証明書設定"

    ''' <summary>
    ''' Checks the user-auth object against the AuthUserSetting definition built by
    ''' InitAuth_AuthUserSetting.
    ''' </summary>
    Public Shared Function Execute(ByVal objCheckObject As DevUserAuth.Parameter.CAuthUserSetting) As Boolean
        Try

            Return Valid.UserAuth.AuthUserSetting.Valid(objCheckObject, DefAuth_AuthUserSetting)

        Catch ex As Exception
            myErrorStatus = ERR_STATUS.System
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Same wrapper shape, checked against the AuthCounter definition.
    ''' </summary>
    Public Shared Function Execute(ByVal objCheckObject As DevUserAuth.Parameter.CAuthCounter) As Boolean
        Try

            Return Valid.UserAuth.AuthCounter.Valid(objCheckObject, DefAuth_AuthCounter)

        Catch ex As Exception
            myErrorStatus = ERR_STATUS.System
            Return False
        End Try
    End Function

#End Region


#Region "アドレス帳.略称"

    Public Shared Function Execute(ByVal objCheckObject As DevAddress.CAbbr, ByVal IsPrefixSuffix As Boolean) As Boolean
        Try

            ' IsPrefixSuffix is passed only at validation time. InitAddress_Abbr builds the same
            ' definition whatever value it receives.
            Return Valid.Address.Abbr.Valid(objCheckObject, DefAddress_Abbr, IsPrefixSuffix)

        Catch ex As Exception
            myErrorStatus = ERR_STATUS.System
            Return False
        End Try
    End Function

#End Region

#Region "アドレス帳.グループ"

    ''' <summary>
    ''' Checks a group entry against the definition built from the TypeAppReqSetGroupAbbr root.
    ''' </summary>
    Public Shared Function Execute(ByVal objCheckObject As DevAddress.CGroupAbbr) As Boolean
        Try

            Return Valid.Address.GroupAbbr.Valid(objCheckObject, DefAddress_GroupAbbr)

        Catch ex As Exception
            myErrorStatus = ERR_STATUS.System
            Return False
        End Try
    End Function

#End Region

#Region "常設設定 スキャン"
    Public Shared Function Execute(ByVal objCheckObject As DevPermanent.CScan) As Boolean
        Try

            ' Execute(CScan) and Executes(CScan) differ only in name. This one calls Scan.Valid
            ' and the other calls Scan.Valids, both against the same Scan definition.
            Return Valid.DevicePermanentSetting.Scan.Valid(objCheckObject, DefDevicePermanentSetting_Scan)

        Catch ex As Exception
            myErrorStatus = ERR_STATUS.System
            Return False
        End Try
    End Function
#End Region

#Region "常設設定 Boxバリデーチェック"
    Public Shared Function Execute(ByVal objCheckObject As DevPermanent.CBox) As Boolean
        Try
            ' The Box definition is the field-initialised instance, because no Init method in this
            ' class replaces myDefBox.
            Return Valid.DevicePermanentSetting.Box.Valid(objCheckObject, DefDevicePermanentSetting_Box)
        Catch ex As Exception
            myErrorStatus = ERR_STATUS.System
            Return False
        End Try
    End Function
#End Region

#Region "プログラムキー.プログラムキー"

    ''' <summary>
    ''' The flag is forwarded to the validator as it is.
    ''' </summary>
    Public Shared Function Execute(ByVal objCheckObject As DevAddress.CProgramKey, ByVal IsPrefixSuffix As Boolean) As Boolean
        Try

            Return Valid.Address.ProgramKey.Valid(objCheckObject, DefAddress_ProgramKey, IsPrefixSuffix)

        Catch ex As Exception
            myErrorStatus = ERR_STATUS.System
            Return False
        End Try
    End Function

#End Region

#Region "デバイス情報(詳細).ネットワーク.AppleTalk"

    ''' <summary>
    ''' Most Executes overloads call the validator's Valids, and most Execute overloads call Valid.
    ''' The compiler picks the wrapper from the argument's type.
    ''' </summary>
    Public Shared Function Executes(ByVal objCheckObject As DevNetwork.CAppleTalk) As Boolean
        Try

            Return Valid.DeviceInfoDetail.AppleTalk.Valids(objCheckObject, DefDeviceInfoDetail_AppleTalk)

        Catch ex As Exception
            myErrorStatus = ERR_STATUS.System
            Return False
        End Try
    End Function

#End Region

#Region "デバイス情報(詳細).ネットワーク.Bonjour"

    Public Shared Function Executes(ByVal objCheckObject As DevNetwork.CBonjour) As Boolean
        Try

            Return Valid.DeviceInfoDetail.Bonjour.Valids(objCheckObject, DefDeviceInfoDetail_Bonjour)

        Catch ex As Exception
            myErrorStatus = ERR_STATUS.System
            Return False
        End Try
    End Function

#End Region

#Region "デバイス情報(詳細).ネットワーク.IPフィルタリング"

    ''' <summary>
    ''' The argument type is CIPFiltering, while the validator and the definition are named
    ''' Filtering.
    ''' </summary>
    Public Shared Function Executes(ByVal objCheckObject As DevNetwork.CIPFiltering) As Boolean
        Try

            Return Valid.DeviceInfoDetail.Filtering.Valids(objCheckObject, DefDeviceInfoDetail_Filtering)

        Catch ex As Exception
            myErrorStatus = ERR_STATUS.System
            Return False
        End Try
    End Function

#End Region

#Region "デバイス情報(詳細).ネットワーク.FTPクライアント"

    Public Shared Function Executes(ByVal objCheckObject As DevNetwork.CFtpClient) As Boolean
        Try

            Return Valid.DeviceInfoDetail.FtpClient.Valids(objCheckObject, DefDeviceInfoDetail_FtpClient)

        Catch ex As Exception
            myErrorStatus = ERR_STATUS.System
            Return False
        End Try
    End Function

#End Region

#Region "デバイス情報(詳細).ネットワーク.ipp"

    Public Shared Function Executes(ByVal objCheckObject As DevNetwork.CIpp) As Boolean
        Try

            Return Valid.DeviceInfoDetail.Ipp.Valids(objCheckObject, DefDeviceInfoDetail_Ipp)

        Catch ex As Exception
            myErrorStatus = ERR_STATUS.System
            Return False
        End Try
    End Function

#End Region

#Region "デバイス情報(詳細).ネットワーク.LDAP"

    Public Shared Function Executes(ByVal objCheckObject As DevNetwork.CLdap) As Boolean
        Try

            Return Valid.DeviceInfoDetail.Ldap.Valids(objCheckObject, DefDeviceInfoDetail_Ldap)

        Catch ex As Exception
            myErrorStatus = ERR_STATUS.System
            Return False
        End Try
    End Function

#End Region

#Region "デバイス情報(詳細).ネットワーク.E-mail(受信)"

    ''' <summary>
    ''' Validates incoming-mail settings against the MailReceive definition only. The SMTP receive
    ''' settings use a separate wrapper and definition.
    ''' </summary>
    Public Shared Function Executes(ByVal objCheckObject As DevNetwork.CMailReceive) As Boolean
        Try

            Return Valid.DeviceInfoDetail.MailReceive.Valids(objCheckObject, DefDeviceInfoDetail_MailReceive)

        Catch ex As Exception
            myErrorStatus = ERR_STATUS.System
            Return False
        End Try
    End Function

#End Region

#Region "デバイス情報(詳細).ネットワーク.E-mail(送信)"

    Public Shared Function Executes(ByVal objCheckObject As DevNetwork.CMailSend) As Boolean
        Try

            Return Valid.DeviceInfoDetail.MailSend.Valids(objCheckObject, DefDeviceInfoDetail_MailSend)

        Catch ex As Exception
            myErrorStatus = ERR_STATUS.System
            Return False
        End Try
    End Function

#End Region

#Region "デバイス情報(詳細).ネットワーク.NetWare"

    Public Shared Function Executes(ByVal objCheckObject As DevNetwork.CNetWare) As Boolean
        Try

            Return Valid.DeviceInfoDetail.NetWare.Valids(objCheckObject, DefDeviceInfoDetail_NetWare)

        Catch ex As Exception
            myErrorStatus = ERR_STATUS.System
            Return False
        End Try
    End Function

#End Region

#Region "デバイス情報(詳細).ネットワーク.NTP"

    Public Shared Function Executes(ByVal objCheckObject As DevNetwork.CNtp) As Boolean
        Try

            Return Valid.DeviceInfoDetail.Ntp.Valids(objCheckObject, DefDeviceInfoDetail_Ntp)

        Catch ex As Exception
            myErrorStatus = ERR_STATUS.System
            Return False
        End Try
    End Function

#End Region

#Region "デバイス情報(詳細).ネットワーク.Rawポート"

    Public Shared Function Executes(ByVal objCheckObject As DevNetwork.CRawPort) As Boolean
        Try

            Return Valid.DeviceInfoDetail.RawPort.Valids(objCheckObject, DefDeviceInfoDetail_RawPort)

        Catch ex As Exception
            myErrorStatus = ERR_STATUS.System
            Return False
        End Try
    End Function

#End Region

#Region "デバイス情報(詳細).ネットワーク.snmp"

    Public Shared Function Executes(ByVal objCheckObject As DevNetwork.CSnmp) As Boolean
        Try

            Return Valid.DeviceInfoDetail.Snmp.Valids(objCheckObject, DefDeviceInfoDetail_Snmp)

        Catch ex As Exception
            myErrorStatus = ERR_STATUS.System
            Return False
        End Try
    End Function

#End Region

#Region "デバイス情報(詳細).システム"

    ''' <summary>
    ''' The argument is CDeviceGeneralInfo and the validator is SystemInfo, but the definition is
    ''' the one loaded from System(Info).txt.
    ''' </summary>
    Public Shared Function Executes(ByVal objCheckObject As DevDetailInfo.CDeviceGeneralInfo) As Boolean
        Try

            Return Valid.DeviceInfoDetail.SystemInfo.Valids(objCheckObject, DefDeviceInfoDetail_System)

        Catch ex As Exception
            myErrorStatus = ERR_STATUS.System
            Return False
        End Try
    End Function

#End Region

#Region "デバイス情報(詳細).TCP/IP(共通)"

    Public Shared Function Executes(ByVal objCheckObject As DevNetwork.CTcpipGeneral) As Boolean
        Try

            Return Valid.DeviceInfoDetail.TcpipGeneral.Valids(objCheckObject, DefDeviceInfoDetail_TcpipGeneral)

        Catch ex As Exception
            myErrorStatus = ERR_STATUS.System
            Return False
        End Try
    End Function

    Public Shared Function Executes(ByVal objCheckObject As DevNetwork.Parameter.CIpv6Address) As Boolean
        Try

            ' The IPv6 address, IPsec, IKE, SA and PFS overloads all validate against the one
            ' TcpipGeneral definition. Reloading it affects all of them.
            Return Valid.DeviceInfoDetail.TcpipGeneral.Valids(objCheckObject, DefDeviceInfoDetail_TcpipGeneral)

        Catch ex As Exception
            myErrorStatus = ERR_STATUS.System
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Same definition and validator method name as the IPv6 overload. Only the argument type
    ''' differs.
    ''' </summary>
    Public Shared Function Executes(ByVal objCheckObject As DevNetwork.Parameter.CIpsec) As Boolean
        Try

            Return Valid.DeviceInfoDetail.TcpipGeneral.Valids(objCheckObject, DefDeviceInfoDetail_TcpipGeneral)

        Catch ex As Exception
            myErrorStatus = ERR_STATUS.System
            Return False
        End Try
    End Function
    ''' <summary>
    ''' IKE, SA and PFS go through Execute and TcpipGeneral.Valid. The TcpipGeneral, IPv6 and IPsec
    ''' objects go through Executes and Valids.
    ''' </summary>
    Public Shared Function Execute(ByVal objCheckObject As DevNetwork.Parameter.CIkeInfo) As Boolean
        Try

            Return Valid.DeviceInfoDetail.TcpipGeneral.Valid(objCheckObject, DefDeviceInfoDetail_TcpipGeneral)

        Catch ex As Exception
            myErrorStatus = ERR_STATUS.System
            Return False
        End Try
    End Function

    Public Shared Function Execute(ByVal objCheckObject As DevNetwork.Parameter.CIpsecSaInfo) As Boolean
        Try

            Return Valid.DeviceInfoDetail.TcpipGeneral.Valid(objCheckObject, DefDeviceInfoDetail_TcpipGeneral)

        Catch ex As Exception
            myErrorStatus = ERR_STATUS.System
            Return False
        End Try

    End Function
    Public Shared Function Execute(ByVal objCheckObject As DevNetwork.Parameter.CPfsInfo) As Boolean
        Try

            Return Valid.DeviceInfoDetail.TcpipGeneral.Valid(objCheckObject, DefDeviceInfoDetail_TcpipGeneral)

        Catch ex As Exception
            myErrorStatus = ERR_STATUS.System
            Return False
        End Try

    End Function


#End Region

#Region "デバイス情報(詳細).TCP ソケット"

    Public Shared Function Executes(ByVal objCheckObject As DevNetwork.CTcpSocket, ByVal objDeviceInfo As CDevice) As Boolean
        Try

            ' The TCP socket check also receives the device object, so its result can depend on
            ' device data as well as on the definition.
            Return Valid.DeviceInfoDetail.TcpSocket.Valids(objCheckObject, DefDeviceInfoDetail_TcpSocket, objDeviceInfo)

        Catch ex As Exception
            myErrorStatus = ERR_STATUS.System
            Return False
        End Try
    End Function

#End Region

#Region "デバイス情報(詳細).Joined information"

    Public Shared Function Executes(ByVal objCheckObject As DevNetwork.CWindowsNetwork) As Boolean
        Try

            Return Valid.DeviceInfoDetail.WindowsNetwork.Valids(objCheckObject, DefDeviceInfoDetail_WindowsNetwork)

        Catch ex As Exception
            myErrorStatus = ERR_STATUS.System
            Return False
        End Try
    End Function

#End Region

#Region "デバイス情報(詳細).S/MIME"
    ''' <summary>
    ''' The argument type is CSmimeSetting. The definition is the one loaded under root Smime.
    ''' </summary>
    Public Shared Function Executes(ByVal objCheckObject As DevNetwork.CSmimeSetting) As Boolean
        Try

            Return Valid.DeviceInfoDetail.SMime.Valids(objCheckObject, DefDeviceInfoDetail_SMime)

        Catch ex As Exception
            myErrorStatus = ERR_STATUS.System
            Return False
        End Try
    End Function
#End Region

#Region "デバイス情報(詳細).MailReceiveSmtp"
    Public Shared Function Executes(ByVal objCheckObject As DevNetwork.CMailReceiveSmtp) As Boolean
        Try

            Return Valid.DeviceInfoDetail.MailReceiveSmtp.Valids(objCheckObject, DefDeviceInfoDetail_MailReceiveSmtp)

        Catch ex As Exception
            myErrorStatus = ERR_STATUS.System
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The auth-setting part of SMTP receive is checked against the whole MailReceiveSmtp
    ''' definition rather than a separate one.
    ''' </summary>
    Public Shared Function Execute(ByVal objCheckObject As DevNetwork.Parameter.CMailReceiveSmtpAuthSetting) As Boolean
        Try

            Return Valid.DeviceInfoDetail.MailReceiveSmtp.Valid(objCheckObject, DefDeviceInfoDetail_MailReceiveSmtp)

        Catch ex As Exception
            myErrorStatus = ERR_STATUS.System
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The domain-info part uses the same definition as the auth-setting overload.
    ''' </summary>
    Public Shared Function Execute(ByVal objCheckObject As DevNetwork.Parameter.CMailReceiveSmtpDomainInfo) As Boolean
        Try

            Return Valid.DeviceInfoDetail.MailReceiveSmtp.Valid(objCheckObject, DefDeviceInfoDetail_MailReceiveSmtp)

        Catch ex As Exception
            myErrorStatus = ERR_STATUS.System
            Return False
        End Try
    End Function

#End Region

#Region "デバイス情報(詳細).DeviceInfoDetail_WebDav"
    Public Shared Function Executes(ByVal objCheckObject As DevNetwork.Parameter.CWebDavServerSetting) As Boolean
        Try

            ' The WebDAV server setting is validated against the definition loaded from the Http
            ' description.
            Return Valid.DeviceInfoDetail.WebDavServer.Valids(objCheckObject, DefDeviceInfoDetail_WebDavServer)

        Catch ex As Exception
            myErrorStatus = ERR_STATUS.System
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Checks against the definition loaded from the WebDav description under root WebDavSetting.
    ''' </summary>
    Public Shared Function Executes(ByVal objCheckObject As DevNetwork.CWebDavSetting) As Boolean
        Try

            Return Valid.DeviceInfoDetail.WebDav.Valids(objCheckObject, DefDeviceInfoDetail_WebDav)

        Catch ex As Exception
            myErrorStatus = ERR_STATUS.System
            Return False
        End Try
    End Function

#End Region

#Region "デバイス情報(詳細).DeviceInfoDetail_WebService"
    Public Shared Function Executes(ByVal objCheckObject As DevNetwork.Parameter.CWebService) As Boolean
        Try

            ' The web, print and scan service overloads share the WebServiceSetting definition.
            Return Valid.DeviceInfoDetail.WebService.Valids(objCheckObject, DefDeviceInfoDetail_WebService)

        Catch ex As Exception
            myErrorStatus = ERR_STATUS.System
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Print-service settings use the same WebService validator and definition as the web-service
    ''' overload above.
    ''' </summary>
    Public Shared Function Executes(ByVal objCheckObject As DevNetwork.Parameter.CPrintService) As Boolean
        Try

            Return Valid.DeviceInfoDetail.WebService.Valids(objCheckObject, DefDeviceInfoDetail_WebService)

        Catch ex As Exception
            myErrorStatus = ERR_STATUS.System
            Return False
        End Try
    End Function

    Public Shared Function Executes(ByVal objCheckObject As DevNetwork.Parameter.CScanService) As Boolean
        Try

            Return Valid.DeviceInfoDetail.WebService.Valids(objCheckObject, DefDeviceInfoDetail_WebService)

        Catch ex As Exception
            myErrorStatus = ERR_STATUS.System
            Return False
        End Try
    End Function

#End Region


#Region "デバイス情報(常設設定).管理用"

    ''' <summary>
    ''' Checks admin settings against the Admin definition.
    ''' </summary>
    Public Shared Function Executes(ByVal objCheckObject As DevPermanent.CAdmin) As Boolean
        Try

            Return Valid.DevicePermanentSetting.Admin.Valids(objCheckObject, DefDevicePermanentSetting_Admin)

        Catch ex As Exception
            myErrorStatus = ERR_STATUS.System
            Return False
        End Try
    End Function

#End Region

#Region "デバイス情報(常設設定).日付/時刻の設定"

    Public Shared Function Executes(ByVal objCheckObject As DevPermanent.CDateTimeSetting) As Boolean
        Try

            Return Valid.DevicePermanentSetting.DateTime.Valids(objCheckObject, DefDevicePermanentSetting_DateTime)

        Catch ex As Exception
            myErrorStatus = ERR_STATUS.System
            Return False
        End Try
    End Function

#End Region

#Region "デバイス情報(常設設定).Fax"

    ''' <summary>
    ''' The argument is CPermanentFax. The definition is the full Fax definition, not the
    ''' sender-info part.
    ''' </summary>
    Public Shared Function Executes(ByVal objCheckObject As DevPermanent.CPermanentFax) As Boolean
        Try

            Return Valid.DevicePermanentSetting.Fax.Valids(objCheckObject, DefDevicePermanentSetting_Fax)

        Catch ex As Exception
            myErrorStatus = ERR_STATUS.System
            Return False
        End Try
    End Function

    Public Shared Function Execute(ByVal objCheckObject As DevPermanent.Parameter.CFaxSenderInfo) As Boolean
        Try

            ' This validates against the sender-info definition taken from the Fax definition at
            ' the end of InitDevicePermanentSetting_Fax.
            Return Valid.DevicePermanentSetting.Fax.Valids(objCheckObject, DefDevicePermanentSetting_FaxSenderInfo)

        Catch ex As Exception
            myErrorStatus = ERR_STATUS.System
            Return False
        End Try
    End Function


#End Region


#Region "デバイス情報(常設設定).電源"

    Public Shared Function Executes(ByVal objCheckObject As DevPermanent.CPower) As Boolean
        Try

            Return Valid.DevicePermanentSetting.Power.Valids(objCheckObject, DefDevicePermanentSetting_Power)

        Catch ex As Exception
            myErrorStatus = ERR_STATUS.System
            Return False
        End Try
    End Function

#End Region

#Region "デバイス情報(常設設定).スキャン"

    Public Shared Function Executes(ByVal objCheckObject As DevPermanent.CScan) As Boolean
        Try

            Return Valid.DevicePermanentSetting.Scan.Valids(objCheckObject, DefDevicePermanentSetting_Scan)

        Catch ex As Exception
            myErrorStatus = ERR_STATUS.System
            Return False
        End Try
    End Function

#End Region

#Region "デバイス情報(常設設定).週間タイマー"

    Public Shared Function Executes(ByVal objCheckObject As DevPermanent.CWeeklyTimer) As Boolean
        Try

            Return Valid.DevicePermanentSetting.WeeklyTimer.Valids(objCheckObject, DefDevicePermanentSetting_WeeklyTimer)

        Catch ex As Exception
            myErrorStatus = ERR_STATUS.System
            Return False
        End Try
    End Function

#End Region

#Region "デバイス情報(常設設定).稼働日情報"

    ''' <summary>
    ''' The argument is CWorkingDaySetting and the validator is WorkingDayInf. The definition is
    ''' read through DefDevicePermanentSetting_WorkingDay.
    ''' </summary>
    Public Shared Function Executes(ByVal objCheckObject As DevPermanent.CWorkingDaySetting) As Boolean
        Try

            Return Valid.DevicePermanentSetting.WorkingDayInf.Valids(objCheckObject, DefDevicePermanentSetting_WorkingDay)

        Catch ex As Exception
            myErrorStatus = ERR_STATUS.System
            Return False
        End Try
    End Function

#End Region

#Region "デバイス情報（常設設定）.NetworkFax"
    ''' <summary>
    ''' Uses the permanent NetworkFax definition loaded from NetworkFax(Info).txt.
    ''' </summary>
    Public Shared Function Executes(ByVal objCheckObject As DevPermanent.CNetworkFaxPermanentInf) As Boolean
        Try

            Return Valid.DevicePermanentSetting.NetworkFax.Valids(objCheckObject, DefDevicePermanentSetting_NetworkFax)

        Catch ex As Exception
            myErrorStatus = ERR_STATUS.System
            Return False
        End Try
    End Function
#End Region

#Region "デバイス情報(常設設定).ライセンス参照"

    ''' <summary>
    ''' Checks CReferLicenceSetting against the ReferLicence definition.
    ''' </summary>
    Public Shared Function Executes(ByVal objCheckObject As DevPermanent.CReferLicenceSetting) As Boolean
        Try

            Return Valid.DevicePermanentSetting.ReferLicence.Valids(objCheckObject, DefDevicePermanentSetting_ReferLicence)

        Catch ex As Exception
            myErrorStatus = ERR_STATUS.System
            Return False
        End Try
    End Function

#End Region

#Region "アドレス帳.ページ名一覧取得"
    Public Shared Function Executes(ByVal objCheckObject As DevAddress.Parameter.CProgramPageName) As Boolean
        Try
            ' This is named Executes but calls ProgramPageName.Valid.
            Return Valid.Address.ProgramPageName.Valid(objCheckObject, DefAddress_PageName)
        Catch ex As Exception
            myErrorStatus = ERR_STATUS.System
            Return False
        End Try
    End Function

#End Region


#End Region

#Region "Setter"

    ''' <summary>
    ''' ファイルの設定値をオブジェクトへ投入
    ''' </summary>
    ''' <param name="objClass">PSDAプロパティオブジェクト</param>
    ''' <param name="strSimpleClass">PSDAプロパティシンプル名</param>
    ''' <param name="strFileName">格納ファイル名</param>
    Private Shared Sub setFileToObjects(ByVal objClass As Object, ByVal strSimpleClass As String _
                                 , ByVal strFileName As String)

        ' The file is read from the market-area folder that DefineFileController.Init set up, so
        ' Init must have run first.
        Dim allLines = FileReader.getLine(DefineFileController.DefineMarketAreaFolderPath & "\" & strFileName)

        ' objItem is reassigned on every pass. A line that matches nothing gets Nothing and never
        ' reuses the previous line's item.
        Dim item As String
        Dim strItems As String()
        Dim objItem As CDefineItem

        'Define設定ファイルのセットアップ
        For Each item In allLines

            ' Each line is tab-separated. Field 0 is the dotted key that searchDefineItem matches,
            ' and the whole array, key included, is passed to SetItems. A blank line splits to a
            ' single empty field, which cannot equal any key because keys always start with the
            ' root name.
            strItems = item.Split(ControlChars.Tab)

            If strItems IsNot Nothing Then
                ' 定義データを検索する
                ' 定義データが存在するなら置き換える
                objItem = searchDefineItem(objClass, strSimpleClass, strItems(0))
                ' searchDefineItem starts from the root again for every line, so the cost grows
                ' with the number of lines times the size of the property tree. For a line
                ' "Abbr.P<tab>A<tab>B" the array is {"Abbr.P", "A", "B"}, and all three fields go
                ' to SetItems.
                If objItem IsNot Nothing Then
                    ' If several lines carry the same key, SetItems is called once for each of
                    ' them, in file order.
                    objItem.SetItems(strItems)
                End If

            End If

        Next item

    End Sub

    ''' <summary>
    ''' 定義データを検索
    ''' </summary>
    ''' <param name="objClass">PSDAプロパティオブジェクト</param>
    ''' <param name="strSimpleClass">PSDAプロパティシンプル名</param>
    ''' <param name="strSearchSimpleName">検索プロパティシンプル名</param>
    Private Shared Function searchDefineItem(ByVal objClass As Object, ByVal strSimpleClass As String _
                               , ByVal strSearchSimpleName As String) As CDefineItem

        ' A non-item property whose value is Nothing reaches objClass.GetType() on the recursive
        ' call and throws. Nothing in this method catches it, so the exception leaves
        ' setFileToObjects and the Init method that called it.
        Dim propertyInfos As PropertyInfo()
        Dim fieldInfos As FieldInfo()
        ' fieldInfos is collected but not used. Only properties take part in the key path.
        Dim objType As Type = objClass.GetType()

        propertyInfos = objType.GetProperties()
        fieldInfos = objType.GetFields()

        ' The key for an item is the root name, then each converted property name, joined with
        ' dots. For an item reached through properties P then Q of the root,
        ' setFileToObjects("Abbr") looks for "Abbr.P'.Q'", where P' and Q' are the names after
        ' NamingConverter.openAPIToPSDA. The first match in property order wins.
        If strSimpleClass <> "" Then
            ' シンプルクラスが自分自身ではない場合
            strSimpleClass = strSimpleClass & "."
        End If

        ' A CDefineItem whose path does not match is passed over without recursion. Only non-item
        ' properties are descended into.
        For i As Integer = 0 To propertyInfos.Length - 1
            ' プロパティの数分ループ

            'プロパティシンプル名取得
            Dim strCorrectName = NamingConverter.openAPIToPSDA(propertyInfos(i).Name)

            ' The match is on the type's simple name. A property declared as a type derived from
            ' CDefineItem, or as any other type of that name, is treated as a container and
            ' recursed into.
            If propertyInfos(i).PropertyType.Name = "CDefineItem" Then
                ' 格納データが共通定義に必要なデータである場合
                If strSimpleClass & strCorrectName = strSearchSimpleName Then
                    ' 自身のプロパティシンプル名と検索プロパティシンプル名が一致する場合
                    Return DirectCast(propertyInfos(i).GetValue(objClass, Nothing), CDefineItem)

                End If

            Else
                ' プロパティの数だけ再帰

                Dim obj As CDefineItem = searchDefineItem(propertyInfos(i).GetValue(objClass, Nothing) _
                        , strSimpleClass & strCorrectName, strSearchSimpleName)

                ' The first non-Nothing result from a branch ends the search. Properties after it
                ' are not visited.
                If obj IsNot Nothing Then
                    ' 該当データが存在するなら返却
                    Return obj

                End If

            End If

        Next i

        ' At the top level, Nothing tells setFileToObjects the key has no target. At inner levels
        ' it lets the caller go on to the next sibling property.
        Return Nothing

    End Function

    ''' <summary>
    ''' クラスに対してスキーマを割り当てる
    ''' </summary>
    ''' <param name="objClass">プロパティオブジェクト</param>
    ''' <param name="strSimpleClass">PSDAプロパティシンプル名</param>
    Private Shared Sub setSchemaToObjects(ByVal objClass As Object, Optional ByVal strSimpleClass As String = "")

        Dim propertyInfos As PropertyInfo()
        Dim fieldInfos As FieldInfo()
        ' Only properties are walked. Public fields of a definition class get no schema element.
        Dim objType As Type = objClass.GetType()

        propertyInfos = objType.GetProperties()
        fieldInfos = objType.GetFields()

        ' The top-level call passes an empty name here, so first-level items get paths with no
        ' root segment. That matches the empty starting path given to searchElement.
        If strSimpleClass <> "" Then
            ' シンプルクラスが自分自身ではない場合
            strSimpleClass = strSimpleClass & "."
        End If

        ' Each CDefineItem found gets its element from a fresh search of mySchemas that starts at
        ' the top.
        For i As Integer = 0 To propertyInfos.Length - 1
            ' プロパティの数分ループ

            'プロパティシンプル名取得
            Dim strCorrectName = NamingConverter.openAPIToPSDA(propertyInfos(i).Name)

            ' This is the same simple-name test as in searchDefineItem, so the two walks agree on
            ' which properties are items and which are containers.
            If propertyInfos(i).PropertyType.Name = "CDefineItem" Then
                ' 格納データが共通定義に必要なデータである場合

                Dim schema = searchElement(mySchemas, "", strSimpleClass & strCorrectName)
                ' The element is Nothing when no leaf in mySchemas has this path. It is handed to
                ' SetElement either way.
                DirectCast(propertyInfos(i).GetValue(objClass, Nothing), CDefineItem).SetElement(schema)

            Else
                ' プロパティの数だけ再帰
                Try
                    ' A failure while walking a nested branch is swallowed here. That branch is
                    ' left without schema elements and the loop goes on to the next property.
                    ' Items at this level are handled outside the Try, so a CDefineItem property
                    ' that returns Nothing does throw out of the Init method.
                    setSchemaToObjects(propertyInfos(i).GetValue(objClass, Nothing), strSimpleClass & strCorrectName)
                Catch ex As Exception

                End Try
            End If

        Next i

    End Sub

#End Region

#Region "Schema Class"

    ''' <summary>
    ''' スキーマ情報を検索する
    ''' </summary>
    Private Shared Function searchElement(ByVal objSchemas As ArrayList, ByVal strSimpleClass As String _
                                 , ByVal strSearchClass As String) As CElement

        ' With no description loaded, or an empty one, every item gets Nothing as its element.
        If objSchemas Is Nothing OrElse objSchemas.Count < 1 Then
            ' リストが無いなら検索しない
            Return Nothing

        End If

        Dim objElement As CElement

        ' Callers in this class pass "" at the top and a name without a trailing dot on recursion,
        ' so the dot is added here. "AuthMode" becomes "AuthMode.", while "AuthMode." is left as
        ' it is.
        If strSimpleClass <> "" Then
            ' pathがブランク以外の場合
            If strSimpleClass.LastIndexOf("."c) + 1 <> strSimpleClass.Length Then
                ' pathの後ろがドットでない場合
                strSimpleClass = strSimpleClass & "."

            End If

        End If

        ' Entries are visited in list order. An entry's subtree is searched completely before the
        ' next entry is looked at.
        For i As Integer = 0 To objSchemas.Count - 1

            ' Every entry is expected to be a schema node. An entry of Nothing would fail here on
            ' GetType().
            Dim strType As String = objSchemas(i).GetType().Name

            ' The node kind is decided by the simple type name. Objects that are neither CElement
            ' nor CComplexType, including subclasses of them, are skipped.
            If strType = "CElement" Then
                ' スキーマ情報内がCElement型の場合

                objElement = DirectCast(objSchemas(i), CElement)

                ' Only leaf elements, those with an empty Schemas list, are compared by name.
                ' Schemas must not be Nothing on a CElement, because Count is read without a check
                ' here.
                If objElement.Schemas.Count < 1 Then

                    ' With path "AuthMode." and leaf "Mode", the compared text is "AuthMode.Mode".
                    ' That equals the path setSchemaToObjects builds for an item reached through
                    ' properties that convert to AuthMode and Mode.
                    If strSimpleClass & objElement.SchemaElement.Name = strSearchClass Then
                        ' 自身のシンプル名と検索シンプル名が一致する場合
                        Return objElement
                    End If

                End If

                ' An element with children adds its own name to the path before its children are
                ' searched. Under an element "AuthMode", a leaf "Mode" is found as
                ' "AuthMode.Mode". Leaves also reach this call, but they return Nothing at once
                ' because their list is empty.
                objElement = searchElement(objElement.Schemas _
                        , strSimpleClass & objElement.SchemaElement.Name, strSearchClass)

                ' A match found anywhere below this element is returned at once. Otherwise the
                ' loop moves on to the next entry.
                If objElement IsNot Nothing Then
                    ' 該当データが存在するなら返却
                    Return objElement

                End If

            ElseIf strType = "CComplexType" Then
                ' スキーマ情報内がCComplexType型の場合

                Dim objComp = searchElement(DirectCast(objSchemas(i), CComplexType).Schemas _
                        , strSimpleClass, strSearchClass)

                ' A complex type adds no name segment; its children are searched under the same
                ' path as the complex type itself. The search is depth-first, and the first leaf
                ' that matches is returned.
                If objComp IsNot Nothing Then
                    ' 該当データが存在するなら返却
                    Return objComp

                End If
            End If
        Next i

        ' Nothing means no leaf in this list or below it has the path. The top-level caller still
        ' hands that Nothing to SetElement.
        Return Nothing

    End Function

#End Region

End Class
End Namespace
