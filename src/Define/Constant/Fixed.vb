' Names every setting field handled by the surrounding plug-in as nested enumerations of the class
' Fixed, with no methods, fields or state of their own. CATEGORY selects a settings group, and
' each of its 34 members has a nested enum of the same name that lists the fields of that group.
' The other enums list validation error kinds, authentication and track settings, usage counters,
' program keys and address-book entries. Every member takes its number from its position, counting
' from zero unless set, so the declaration order is the contract that callers depend on. Option
' Explicit On makes the compiler reject any variable that is not declared.
Option Explicit On

Namespace Define.Constant

    '************************************************************************************************
    ' Class Name 	:  Fixed
    ' Function	    :  このクラス内の値を変更することで、プラグイン内の値を操作することができます。
    '                   値の内容はPH10での表示や登録内容と合わせてあります。
    '************************************************************************************************
    Public Class Fixed


#Region "enum private field"

        ''' <summary>
        ''' 種別(CATEGORY)
        ''' </summary>
        ''' <remarks></remarks>
        Public Enum CATEGORY
            ''' <summary>
            ''' Values run from SYSTEM = 0 upward by one per line, so MAIL_SEND is 8 and BOX is 33.
            ''' Each name here is also the name of a nested enum type below. CATEGORY.SYSTEM is an
            ''' integer value, while SYSTEM alone, inside this class, names the enum of fields, so
            ''' qualify with CATEGORY when the value is meant. A member inserted anywhere but at the
            ''' end renumbers every member after it.
            ''' </summary>
            SYSTEM = 0
            ADMIN
            DATE_TIME
            SCAN
            FAX
            POWER
            WEEKLY_TIMER
            WORKING_DAY_SETTING
            MAIL_SEND
            NTP
            TCPIP_GENERAL
            TCPIP_GENERAL_IPV6
            TCPIP_GENERAL_IPSEC
            ROW_PORT
            FILTERING
            NETWARE
            IPP
            FTP_CLIENT
            SNMP
            WINDOWS_NETWORK
            APPLE_TALK
            LDAP
            MAIL_RECEIVE
            BONJOUR
            TCP_SOCKET
            NETWORK_FAX_DETAIL
            NETWORK_FAX
            SMIME
            REFER_LICENCE
            MAIL_RECEIVE_SMTP
            WEBDAVSERVER
            WEBDAV
            WEBSERVICE
            BOX
        End Enum

        ''' <summary>
        ''' 　要素
        ''' </summary>
        ''' <remarks></remarks>
        Public Enum ERR_STATUS
            ''' <summary>
            ''' Runs 0 to 14, with Duplicat at 12. The brackets only escape identifiers, such as
            ''' Type, which is a reserved word in Visual Basic. They are not part of the name, so
            ''' code writes ERR_STATUS.Type and gets 5, and ERR_STATUS.System gets 9.
            ''' </summary>
            Necessary = 0
            [MinLength]
            [MaxLength]
            [MinValue]
            [MaxValue]
            [Type]
            [Numeric]
            [EnumValue]
            [FormatPattern]
            [System]
            [TRACK_NAME_WORD]
            [USER_NAME_WORD]
            [Duplicat]
            ''' <summary>
            ''' CheckPassword is 13 and PasswordAgreement is 14, following Duplicat at 12. A new
            ''' status added after PasswordAgreement leaves every existing number unchanged, while
            ''' one inserted above would shift these two.
            ''' </summary>
            CheckPassword          'パスワード空文字チェックのため
            PasswordAgreement      'DE用　パスワード確認一致チェック
        End Enum

        Public Enum SYSTEM
            ''' <summary>
            ''' 24 members, 0 to 23. The names join setting levels with underscores: GeneralContact_
            ''' takes 1 to 10, UserContact_ takes 11 to 14 and Time_ takes 15 to 23.
            ''' </summary>
            SerialNumber = 0
            GeneralContact_SiteName
            GeneralContact_Info
            GeneralContact_ProductHelpUrl
            GeneralContact_CorpUrl
            GeneralContact_SupplyInfo
            GeneralContact_PhoneNumber
            GeneralContact_EmailAddress
            GeneralContact_UtilityLink
            GeneralContact_OnlineHelpUrl
            GeneralContact_DriverUrl
            UserContact_Contact
            UserContact_Name
            UserContact_Location
            UserContact_InternalNumber
            ''' <summary>
            ''' Time_Year here is 15, but DATE_TIME.Time_Year is 0. The two enums share names, not
            ''' numbers. Converting a member of one to an integer and then to the other gives an
            ''' unrelated field.
            ''' </summary>
            Time_Year
            Time_Month
            Time_Day
            Time_Hour
            Time_Minute
            Time_Second
            ''' <summary>
            ''' These three time-zone members are 21 to 23. DATE_TIME has the same trio at 5 to 7
            ''' because it has no Time_Second.
            ''' </summary>
            Time_TimeZone2_GmtDirection
            Time_TimeZone2_Hour
            Time_TimeZone2_Minute
        End Enum

        Public Enum ADMIN
            ''' <summary>
            ''' Three members, 0 to 2. The Address here is ADMIN's own and is independent of
            ''' AUTH_USER_SETTING.Address, which is 2.
            ''' </summary>
            Name = 0
            InternalTelephone
            Address
        End Enum

        Public Enum DATE_TIME
            ''' <summary>
            ''' Ten members, 0 to 9. There is no Time_Second, so GmtDirection directly follows
            ''' Time_Minute (4) and takes 5.
            ''' </summary>
            Time_Year = 0
            Time_Month
            Time_Day
            Time_Hour
            Time_Minute
            Time_TimeZone2_GmtDirection
            Time_TimeZone2_Hour
            Time_TimeZone2_Minute
            ''' <summary>
            ''' SummerTime_Enable is 8 and SummerTime_Value is 9, the last two members of DATE_TIME.
            ''' </summary>
            SummerTime_Enable
            SummerTime_Value
        End Enum

        Public Enum SCAN
            ''' <summary>
            ''' There are four list groups, each opening with an _ArraySize member that is followed
            ''' by its per-element fields. ContentInfoList takes 0 to 3 and SubjectInfoList takes 4
            ''' to 7. The Prefix and Suffix lists are one member narrower (Index plus one value), so
            ''' they take 8 to 10 and 11 to 13.
            ''' </summary>
            ContentInfoList_ArraySize = 0
            ContentInfoList_ContentInfo_ContentNo
            ContentInfoList_ContentInfo_Entry
            ContentInfoList_ContentInfo_Content
            SubjectInfoList_ArraySize
            SubjectInfoList_SubjectInfo_SubjectNo
            SubjectInfoList_SubjectInfo_Entry
            SubjectInfoList_SubjectInfo_SubjectTitle
            ''' <summary>
            ''' The Prefix and Suffix groups sit before the Function_ and ScanDefault_ members,
            ''' which is why those start at 14. Removing or inserting list members here moves every
            ''' member from 14 onward.
            ''' </summary>
            PrefixInfoList_ArraySize        ' deleted item added
            PrefixInfoList_PrefixInfo_Index
            PrefixInfoList_PrefixInfo_Prefix
            SuffixInfoList_ArraySize
            SuffixInfoList_SuffixInfo_Index
            SuffixInfoList_SuffixInfo_Suffix
            ''' <summary>
            ''' PanelLockTimeOut is 14, then the e-mail subject and content numbers are 15 and 16.
            ''' CompressMono, CompressJpeg, CompactPdfQuality and ScanToUsb close the enum at 17 to
            ''' 20.
            ''' </summary>
            Function_RealTwainDefault_PanelLockTimeOut
            ScanDefault_SendDetailMode_Email_SubjectNo
            ScanDefault_SendDetailMode_Email_ContentNo
            CompressMono        ' Comp MH only from SCJ-25
            CompressJpeg
            CompactPdfQuality
            ScanToUsb               ' V3.5s
        End Enum

        Public Enum FAX
            ''' <summary>
            ''' 76 members, 0 to 75, in contiguous blocks: FaxID 0–1, Information 2–4,
            ''' CircuitParameter 5–15, SendReceiveMode 16–33, Pbx 34–35, Report 36–46, Function
            ''' 47–50, Forwarding 51–55, DialIn 56–59, RemoteOn 60–62, MemoryReceive 63, Resend
            ''' 64–65, CloseReceive 66–67 and MultiLinesSetting 68–75.
            ''' </summary>
            FaxID_ID = 0
            FaxID_Name
            Information_Tti
            Information_Rti
            Information_PrintReceiversName
            CircuitParameter_DialType
            CircuitParameter_ReceiveType
            CircuitParameter_NumberOfReceive
            CircuitParameter_NumberOfReDial
            CircuitParameter_IntervalOfReDial
            CircuitParameter_AutoCircuitChange
            CircuitParameter_OuterTelephone_Sound
            CircuitParameter_OuterTelephone_CallTime
            CircuitParameter_AnsweringDevice
            CircuitParameter_CircuitMonitorSound_Enable
            CircuitParameter_CircuitMonitorSound_Volume
            SendReceiveMode_SendMode
            SendReceiveMode_ReceiveMode
            SendReceiveMode_OutputTray
            SendReceiveMode_PowerSave
            SendReceiveMode_InchPaper
            SendReceiveMode_PaperSelect_Type
            SendReceiveMode_PaperSelect_SizeCode
            SendReceiveMode_MinimumMagnification
            SendReceiveMode_PageSplit
            SendReceiveMode_FeedTray
            SendReceiveMode_DeleteAfterPolling
            SendReceiveMode_Copies
            SendReceiveMode_Refuse
            SendReceiveMode_DuplexPrint
            SendReceiveMode_BoxError_Over4Digit
            SendReceiveMode_BoxError_UnregisteredBox
            SendReceiveMode_AddressCheckDisplay
            SendReceiveMode_ProhibitMultiSend
            ''' <summary>
            ''' Pbx_Enable is 34 and Pbx_OutlineAccessCode is 35. Report_CommunicationList that
            ''' follows starts the report block at 36.
            ''' </summary>
            Pbx_Enable
            Pbx_OutlineAccessCode
            Report_CommunicationList
            Report_Result
            Report_Sequential
            Report_TimerReserve
            Report_Confidential
            Report_Board
            Report_RelayResult
            Report_RelayAccept
            Report_PcFaxError
            Report_Broadcast
            Report_ShowSendResult
            Function_FCode
            Function_NumberDisplay
            Function_NameDisplay
            Function_Bind
            Forwarding_LineType
            Forwarding_Kind
            Forwarding_To
            Forwarding_Condition
            Forwarding_TargetNo
            DialIn_Enable
            DialIn_FaxNo
            DialIn_TelNo
            DialIn_PcFaxNo
            RemoteOn_Enable
            RemoteOn_No
            RemoteOn_NoEx
            MemoryReceive_ReceiveOn
            Resend_Enable
            Resend_KeepTime
            CloseReceive_CloseOn
            CloseReceive_Password
            ''' <summary>
            ''' These repeat earlier names under a MultiLinesSetting_ prefix, but they are separate
            ''' members. For example, CircuitParameter_DialType is 5 and
            ''' MultiLinesSetting_CircuitParameter_DialType is 68.
            ''' </summary>
            MultiLinesSetting_CircuitParameter_DialType
            MultiLinesSetting_CircuitParameter_NumberOfReceive
            MultiLinesSetting_CircuitParameter_CircuitMonitorSound_Enable
            MultiLinesSetting_Function_PcFaxSetting
            MultiLinesSetting_Function_NumberDisplay
            MultiLinesSetting_Function_NameDisplay
            MultiLinesSetting_LineSetting_Line2Setting
            MultiLinesSetting_MultiLinesFaxID                  ' V5.0
        End Enum


        Public Enum POWER
            ''' <summary>
            ''' No initializer is given, yet the first member still gets 0, so the values run 0 to 3
            ''' exactly as if = 0 were written.
            ''' </summary>
            LowPower_Value
            SleepMode_Enable
            SleepMode_Value
            SavePowerKey
        End Enum

        Public Enum WEEKLY_TIMER
            ''' <summary>
            ''' The plain Enable (0) and the per-entry
            ''' WeeklyTimerSettingList_WeeklyTimerSetting_Enable (2) are different members. The list
            ''' takes 1 to 7: ArraySize at 1, then Enable, Week and the on and off hours and minutes
            ''' at 2 to 7.
            ''' </summary>
            Enable = 0
            WeeklyTimerSettingList_ArraySize
            WeeklyTimerSettingList_WeeklyTimerSetting_Enable
            WeeklyTimerSettingList_WeeklyTimerSetting_Week
            WeeklyTimerSettingList_WeeklyTimerSetting_OnTime_Hour
            WeeklyTimerSettingList_WeeklyTimerSetting_OnTime_Minute
            WeeklyTimerSettingList_WeeklyTimerSetting_OffTime_Hour
            WeeklyTimerSettingList_WeeklyTimerSetting_OffTime_Minute
            ''' <summary>
            ''' LunchTime takes 8 to 12, with hours and minutes as separate members. OverTime_Enable
            ''' and OverTime_Password close the enum at 13 and 14.
            ''' </summary>
            LunchTime_Enable
            LunchTime_OnTime_Hour
            LunchTime_OnTime_Minute
            LunchTime_OffTime_Hour
            LunchTime_OffTime_Minute
            OverTime_Enable
            OverTime_Password
        End Enum

        Public Enum WORKING_DAY_SETTING
            ''' <summary>
            ''' Year is 0 and Month is 1. The list takes 2 to 4: ArraySize, then the per-day Day (3)
            ''' and Enable (4).
            ''' </summary>
            Year = 0
            Month
            WorkingDaySettingList_ArraySize
            WorkingDaySettingList_WorkingDay_Day
            WorkingDaySettingList_WorkingDay_Enable
        End Enum

        ''' <summary>
        ''' Category.NTP で使います。
        ''' </summary>
        ''' <remarks></remarks>
        Public Enum NTP
            ''' <summary>
            ''' Six members, 0 to 5. Ipv6ServerAddressAutoObtain (1) is placed before ServerAddress
            ''' (2).
            ''' </summary>
            Enable = 0
            Ipv6ServerAddressAutoObtain
            ServerAddress
            PortNo
            AutoTimeSetting
            PollingTime
        End Enum

        ''' <summary>
        ''' Category.IPP で使います。
        ''' </summary>
        ''' <remarks></remarks>
        Public Enum IPP
            ''' <summary>
            ''' 14 members, 0 to 13. IppAuthentication_ takes 5 to 9. OperationList_ArraySize is 10,
            ''' followed by the per-operation Index, Type and Enable at 11 to 13.
            ''' </summary>
            Enable = 0
            PrinterName
            Location
            Info
            AcceptingJob
            IppAuthentication_Enable
            IppAuthentication_AuthenticationType
            IppAuthentication_UserName
            IppAuthentication_Password
            IppAuthentication_Realm
            OperationList_ArraySize
            OperationList_Operation_Index
            OperationList_Operation_Type
            OperationList_Operation_Enable
        End Enum

        ''' <summary>
        ''' Category.FTP_CLIENT で使います。
        ''' </summary>
        ''' <remarks></remarks>
        Public Enum FTP_CLIENT
            ''' <summary>
            ''' PortNo is last at 4, after TimeOut (3), not next to Proxy_PortNo (2). The two port
            ''' members are distinct fields.
            ''' </summary>
            Enable = 0
            Proxy_ServerAddress
            Proxy_PortNo
            TimeOut
            PortNo
        End Enum

        ''' <summary>
        ''' Category.SNMP で使います。
        ''' </summary>
        ''' <remarks></remarks>
        Public Enum SNMP
            ''' <summary>
            ''' 28 members, 0 to 27. CommunityList takes 6 to 9, with its ArraySize at 6. UserList
            ''' takes 16 to 25. SnmpTrap_Enable and SnmpTrap_AuthTrapEnable close the enum at 26 and
            ''' 27.
            ''' </summary>
            Enable = 0
            EnableSnmpV1V2
            EnableSnmpV3
            EnableSnmpV1
            UdpPortNo
            WriteCommunityPermission
            CommunityList_ArraySize
            CommunityList_Community_Index
            CommunityList_Community_CommunityName
            CommunityList_Community_AccessRight     ' V4.5
            EnableDiscoveryUser
            ReadUserSecurityLevel
            WriteUserSecurityLevel
            Snmpv3AuthType
            Snmpv3Encryption
            ContextName
            UserList_ArraySize
            UserList_User_Index
            UserList_User_UserName
            UserList_User_AuthPassword
            UserList_User_PrivacyPassword
            ''' <summary>
            ''' AuthPasswordOld and PrivacyPasswordOld are 21 and 22, and the Re pair is 23 and 24.
            ''' Each pair follows the order AuthPassword (19), PrivacyPassword (20). AccessType
            ''' comes after them at 25.
            ''' </summary>
            UserList_User_AuthPasswordOld
            UserList_User_PrivacyPasswordOld
            UserList_User_AuthPasswordRe
            UserList_User_PrivacyPasswordRe
            UserList_User_AccessType        ' V4.5
            SnmpTrap_Enable
            SnmpTrap_AuthTrapEnable
        End Enum

        ''' <summary>
        ''' Category.WINDOWS_NETWORK で使います。
        ''' </summary>
        ''' <remarks></remarks>
        Public Enum WINDOWS_NETWORK
            ''' <summary>
            ''' 19 members, 0 to 18. ScanFunction_ takes 3 to 6. PrintFunction_ takes 7 to 10, with
            ''' SmbPrinterList_ArraySize at 8. Wins_ takes 11 to 18, with its server list at 13 to
            ''' 16.
            ''' </summary>
            WorkGroup = 0
            Host
            Comment
            ScanFunction_Enable
            ScanFunction_NtlmSetting
            ScanFunction_NtlmUserAuthentication
            ScanFunction_DfsSetting
            PrintFunction_Enable
            PrintFunction_SmbPrinterList_ArraySize
            PrintFunction_SmbPrinterList_SmbPrinter_Index
            PrintFunction_SmbPrinterList_SmbPrinter_Name
            Wins_Enable
            Wins_AutoObtainSetting
            Wins_ServerList_ArraySize
            Wins_ServerList_Server_Index
            Wins_ServerList_Server_Priority
            Wins_ServerList_Server_IpAddress
            Wins_NodeType
            Wins_DirectHosting
        End Enum

        ''' <summary>
        ''' Category.APPLE_TALK で使います。
        ''' </summary>
        ''' <remarks></remarks>
        Public Enum APPLE_TALK
            ''' <summary>
            ''' Implicitly numbered from 0: Enable 0, PrinterName 1, Zone_Desired 2.
            ''' </summary>
            Enable
            PrinterName
            Zone_Desired
        End Enum

        ''' <summary>
        ''' 認証種別
        ''' </summary>
        ''' <remarks></remarks>
        Public Enum AUTH_SETTING
            ' 共通設定
            CommonMode_LimitAction
            ''' <summary>
            ''' Counting CommonMode_LimitAction as 0, this member is 1. The section comments inside
            ''' the enum take no value, so AuthMode_AuthType is 4, AuthMode_SendAddressLimit is 10
            ''' and TrackMode_TrackType at the end is 29.
            ''' </summary>
            CommonMode_NoAuthPrintOn
            CommonMode_NoAuthPullScanOn
            CommonMode_LogoutDisplaySetting
            ' 標準設定
            AuthMode_AuthType
            AuthMode_ListOn
            AuthMode_AssignedAuthUser
            AuthMode_PublicUser
            AuthMode_BoxAdmin
            AuthMode_EnableHomeAddress
            AuthMode_SendAddressLimit
            '↓ サーバー認証設定
            AuthMode_ServerSetting_ActiveDirectoryTicket_ReusableTime
            ''' <summary>
            ''' ActiveDirectoryTicket_ReusableTime above is 11, so ServerType is 12. The domain list
            ''' takes 14 to 17, with its ArraySize at 14, followed by NtlmDomain 18 through
            ''' AuthenticationWithPassword 21.
            ''' </summary>
            AuthMode_ServerSetting_ServerType
            AuthMode_ServerSetting_DefaultActiveDirectoryDomain
            AuthMode_ServerSetting_ActiveDirectoryDomainInfoList_ArraySize
            AuthMode_ServerSetting_ActiveDirectoryDomainInfoList_ActiveDirectoryDomainInfo_Index
            AuthMode_ServerSetting_ActiveDirectoryDomainInfoList_ActiveDirectoryDomainInfo_Entry
            AuthMode_ServerSetting_ActiveDirectoryDomainInfoList_ActiveDirectoryDomainInfo_ActiveDirectoryDomain
            AuthMode_ServerSetting_NtlmDomain
            AuthMode_ServerSetting_NdsTree
            AuthMode_ServerSetting_NdsContext
            AuthMode_ServerSetting_AuthenticationWithPassword
            '     ↓ 機能利用制限
            AuthMode_ServerSetting_FunctionLimit_EnablePrint
            ''' <summary>
            ''' FunctionLimit_EnablePrint just above is 22, so this block runs 23 to 28. The same
            ''' seven limit names appear without the AuthMode_ServerSetting_ prefix in
            ''' AUTH_USER_SETTING at 7 to 13.
            ''' </summary>
            AuthMode_ServerSetting_FunctionLimit_EnableScan
            AuthMode_ServerSetting_FunctionLimit_EnablePrintSend
            AuthMode_ServerSetting_FunctionLimit_EnableCopy
            AuthMode_ServerSetting_FunctionLimit_EnableFaxSend
            AuthMode_ServerSetting_FunctionLimit_EnableBox
            AuthMode_ServerSetting_FunctionLimit_EnableScanToUsb        'V3.5s
            ' トラック認証設定
            TrackMode_TrackType
        End Enum

        Public Enum AUTH_SETTING_AUTHENTICATION_SERVER_INFO
            ''' <summary>
            ''' 16 members, 0 to 15, and the comment lines take no value. The ActiveDirectory, Ntlm
            ''' and Nds fields take 4 to 7. LdapServerInfo_ takes 8 to 15.
            ''' </summary>
            Index = 0
            Entry
            ServerName
            ServerType
            '↓ ActiveDirectory情報
            ActiveDirectoryInfo_ActiveDirectoryDomain
            '↓ Ntlm情報
            NtlmInfo_NtlmDomain
            '↓ Nds情報
            NdsInfo_NdsTree
            NdsInfo_NdsContext
            '↓ LdapServer情報
            LdapServerInfo_ServerAddress
            ''' <summary>
            ''' LdapServerInfo_ServerAddress above is 8, so SslOn is 9 and SearchAttribute is 15.
            ''' Plain and SSL port numbers are separate members (10 and 11).
            ''' </summary>
            LdapServerInfo_SslOn
            LdapServerInfo_PortNo
            LdapServerInfo_SslPortNo
            LdapServerInfo_AuthenticationMethod
            LdapServerInfo_TimeOut
            LdapServerInfo_SearchBase
            LdapServerInfo_SearchAttribute
        End Enum

        ''' <summary>
        ''' ユーザー認証情報
        ''' </summary>
        ''' <remarks></remarks>
        Public Enum AUTH_USER_SETTING
            ''' <summary>
            ''' 37 members with no initializer, numbered 0 to 36. FunctionLimit_ takes 7 to 13 and
            ''' BoxNumberLimit_ takes 14 to 15.
            ''' </summary>
            AuthNo
            UserType
            Address
            UserName
            Password
            TrackID
            TrackName
            FunctionLimit_EnablePrint
            FunctionLimit_EnableScan
            FunctionLimit_EnablePrintSend
            FunctionLimit_EnableCopy
            FunctionLimit_EnableFaxSend
            FunctionLimit_EnableBox
            FunctionLimit_EnableScanToUsb       'V3.5s
            BoxNumberLimit_LimitOn
            BoxNumberLimit_Limit
            ''' <summary>
            ''' The member order differs from group to group. TotalPrint puts Limit (16) before
            ''' LimitOn (17). BwPrint and ColorPrint use LimitOn, Print, Limit (18–20 and 21–23).
            ''' BwSend and ColorSend use Send, LimitOn, Limit (24–26 and 27–29). Code that steps by
            ''' a fixed offset from one group to another lands on the wrong field.
            ''' </summary>
            TotalPrint_Limit
            TotalPrint_LimitOn
            BwPrint_LimitOn
            BwPrint_Print
            BwPrint_Limit
            ColorPrint_LimitOn
            ColorPrint_Print
            ColorPrint_Limit
            BwSend_Send
            BwSend_LimitOn
            BwSend_Limit
            ColorSend_Send
            ColorSend_LimitOn
            ColorSend_Limit
            ''' <summary>
            ''' ReferLicence_ takes 30 to 35, with ReferGroupList_ArraySize at 33 followed by
            ''' ReferGroupNo and Enable. IcCard_ID_Input_Error is last at 36.
            ''' </summary>
            ReferLicence_ReferLevelSetting_EnableReferLevel
            ReferLicence_ReferLevelSetting_ReferLevel
            ReferLicence_ReferGroupSetting_EnableReferGroup
            ReferLicence_ReferGroupSetting_ReferGroupList_ArraySize
            ReferLicence_ReferGroupSetting_ReferGroupList_ReferLicenceGroup_ReferGroupNo
            ReferLicence_ReferGroupSetting_ReferGroupList_ReferLicenceGroup_Enable
            IcCard_ID_Input_Error
        End Enum

        ''' <summary>
        ''' トラック情報
        ''' </summary>
        ''' <remarks></remarks>
        Public Enum TRACK_SETTING
            ''' <summary>
            ''' 20 members, 0 to 19, sharing many names with AUTH_USER_SETTING but not their
            ''' numbers. TotalPrint_Limit is 4 here and 16 there. BoxNumberLimit_LimitOn is 18 here
            ''' and 14 there.
            ''' </summary>
            TrackID
            TrackName
            TrackInfo
            TrackPassword
            TotalPrint_Limit
            TotalPrint_LimitOn
            BwPrint_LimitOn
            BwPrint_Print
            BwPrint_Limit
            ColorPrint_LimitOn
            ColorPrint_Print
            ColorPrint_Limit
            BwSend_Send
            BwSend_LimitOn
            BwSend_Limit
            ColorSend_Send
            ColorSend_LimitOn
            ColorSend_Limit
            BoxNumberLimit_LimitOn
            BoxNumberLimit_Limit
        End Enum

        Public Enum AUTH_COUNTER
            ''' <summary>
            ''' Five lists follow AuthNo and UserType, and each takes three members: an ArraySize
            ''' and two per-element fields. TotalCounterList takes 2–4, CopyCounterList 5–7,
            ''' PrintCounterList 8–10, ScanFaxCounterList 11–13 and TotalSizeCounterList 14–16. The
            ''' last list carries SizeCode instead of CounterType.
            ''' </summary>
            AuthNo
            UserType
            TotalCounterList_ArraySize
            TotalCounterList_TotalCounter_CounterType
            TotalCounterList_TotalCounter_Count
            CopyCounterList_ArraySize
            CopyCounterList_CopyCounter_CounterType
            CopyCounterList_CopyCounter_Count
            PrintCounterList_ArraySize
            PrintCounterList_PrintCounter_CounterType
            PrintCounterList_PrintCounter_Count
            ScanFaxCounterList_ArraySize
            ScanFaxCounterList_ScanFaxCounter_CounterType
            ScanFaxCounterList_ScanFaxCounter_Count
            TotalSizeCounterList_ArraySize
            TotalSizeCounterList_TotalSizeCounter_SizeCode
            TotalSizeCounterList_TotalSizeCounter_Count
        End Enum

        Public Enum TRACK_COUNTER
            ''' <summary>
            ''' Only the first two members differ from AUTH_COUNTER: TrackType 0 and TrackID 1,
            ''' where AUTH_COUNTER has AuthNo and UserType. From 2 onward both enums have the same
            ''' names in the same order, so CopyCounterList_CopyCounter_Count is 7 in each. That
            ''' match lasts only while the two enums are edited together.
            ''' </summary>
            TrackType
            TrackID
            TotalCounterList_ArraySize
            TotalCounterList_TotalCounter_CounterType
            TotalCounterList_TotalCounter_Count
            CopyCounterList_ArraySize
            CopyCounterList_CopyCounter_CounterType
            CopyCounterList_CopyCounter_Count
            PrintCounterList_ArraySize
            PrintCounterList_PrintCounter_CounterType
            PrintCounterList_PrintCounter_Count
            ScanFaxCounterList_ArraySize
            ScanFaxCounterList_ScanFaxCounter_CounterType
            ScanFaxCounterList_ScanFaxCounter_Count
            TotalSizeCounterList_ArraySize
            TotalSizeCounterList_TotalSizeCounter_SizeCode
            TotalSizeCounterList_TotalSizeCounter_Count
        End Enum

        ''' <summary>
        ''' プログラムキー情報
        ''' </summary>
        ''' <remarks></remarks>
        Public Enum PROGRAM_KEY
            ''' <summary>
            ''' 346 members, 0 to 345, and the section comments take no value. KeyNo through
            ''' EnableCommunicationSetting are 0 to 3. The blocks follow: JobCommonConfiguration
            ''' 4–43, ScanConfiguration 44–95, PrintConfiguration 96–276, SendConfiguration 277–311
            ''' and FaxConfiguration 312–345.
            ''' </summary>
            KeyNo
            Name
            EnableScanSetting
            EnableCommunicationSetting
            '↓ ジョブ共通設定
            JobCommonConfiguration_JobInfo_JobType
            JobCommonConfiguration_JobInfo_JobName
            JobCommonConfiguration_JobInfo_BoxID
            JobCommonConfiguration_JobInfo_BoxAttribute_Category
            JobCommonConfiguration_JobInfo_BoxAttribute_Type
            JobCommonConfiguration_JobInfo_BoxAttribute_Attribute
            JobCommonConfiguration_JobInfo_Password
            JobCommonConfiguration_JobInfo_BoxJobIDList_ArraySize
            JobCommonConfiguration_JobInfo_BoxJobIDList_BoxJobID
            JobCommonConfiguration_JobInfo_ProofPrint
            JobCommonConfiguration_JobInfo_TrackInfo_TrackName
            JobCommonConfiguration_JobInfo_TrackInfo_TrackPassword
            JobCommonConfiguration_JobInfo_LockJobInfo_LockJobID
            JobCommonConfiguration_JobInfo_LockJobInfo_LockPassword
            JobCommonConfiguration_ColorInfo_AutoInfo
            JobCommonConfiguration_ColorInfo_Mode
            JobCommonConfiguration_ColorInfo_BiColor
            JobCommonConfiguration_ColorInfo_GlossMode
            JobCommonConfiguration_ColorInfo_TextLevel
            JobCommonConfiguration_ColorInfo_MonoColor_Mode
            JobCommonConfiguration_ColorInfo_MonoColor_Color
            JobCommonConfiguration_ColorInfo_BaseColor_Enable
            JobCommonConfiguration_ColorInfo_BaseColor_Color
            JobCommonConfiguration_ImageAdjust_AutoExpo
            JobCommonConfiguration_ImageAdjust_Brightness
            JobCommonConfiguration_ImageAdjust_Contrast
            JobCommonConfiguration_ImageAdjust_Saturation
            JobCommonConfiguration_ImageAdjust_Red
            JobCommonConfiguration_ImageAdjust_Green
            JobCommonConfiguration_ImageAdjust_Blue
            JobCommonConfiguration_ImageAdjust_Hue
            JobCommonConfiguration_ImageAdjust_Density
            JobCommonConfiguration_ImageAdjust_MonochromeDensity
            JobCommonConfiguration_ImageAdjust_BackGroundDensity
            JobCommonConfiguration_ImageAdjust_Sharpness
            JobCommonConfiguration_ImageAdjust_Balance_Yellow
            JobCommonConfiguration_ImageAdjust_Balance_Magenta
            JobCommonConfiguration_ImageAdjust_Balance_Cyan
            JobCommonConfiguration_ImageAdjust_Balance_Black
            JobCommonConfiguration_ImageAdjust_CreateMode
            '↓ スキャン系設定
            ScanConfiguration_DuplexMode
            ScanConfiguration_CoverAndDuplex
            ScanConfiguration_DividedReading
            ScanConfiguration_TwoUp
            ScanConfiguration_Thick
            ScanConfiguration_Mirror
            ScanConfiguration_NegPosReverse
            ScanConfiguration_NoImageAreaErase
            ScanConfiguration_FullRangeImage
            ScanConfiguration_DoneStamp
            ScanConfiguration_OriginalOrientation_Direction
            ScanConfiguration_OriginalImage_Type
            ScanConfiguration_OriginalSize_AutoInfo
            ScanConfiguration_OriginalSize_SizeCode
            ScanConfiguration_OriginalSize_Dimension_X
            ScanConfiguration_OriginalSize_Dimension_Y
            ScanConfiguration_OriginalSize_FeedDirection
            ScanConfiguration_SpecialOriginModeType
            ScanConfiguration_Resolution_Dpi_X
            ScanConfiguration_Resolution_Dpi_Y
            ScanConfiguration_Resolution_Type
            ScanConfiguration_FileFormat
            ScanConfiguration_Searchablepdf
            ScanConfiguration_PdfMergeType
            ScanConfiguration_EncipherPdfSetting_EncipherLevel
            ScanConfiguration_EncipherPdfSetting_OpenPassword
            ScanConfiguration_EncipherPdfSetting_AuthorizeSetting_EnableAuthority
            ScanConfiguration_EncipherPdfSetting_AuthorizeSetting_ChangeAuthorizePassword
            ScanConfiguration_EncipherPdfSetting_AuthorizeSetting_PermitPrintLevel
            ScanConfiguration_EncipherPdfSetting_AuthorizeSetting_PermitChangeLevel
            ScanConfiguration_EncipherPdfSetting_AuthorizeSetting_ExtractImage
            ScanConfiguration_OutputPageMode
            ScanConfiguration_PageMode
            ScanConfiguration_Zoom_AutoInfo
            ScanConfiguration_Zoom_XYZoom_X
            ScanConfiguration_Zoom_XYZoom_Y
            ScanConfiguration_OriginalErase_FrameErase
            ScanConfiguration_OriginalErase_Center
            ScanConfiguration_OriginalErase_Top
            ScanConfiguration_OriginalErase_Bottom
            ScanConfiguration_OriginalErase_Left
            ScanConfiguration_OriginalErase_Right
            ScanConfiguration_Bind_AutoInfo
            ScanConfiguration_Bind_Direction
            ScanConfiguration_Bind_Value
            ScanConfiguration_BookCopy_Enable
            ScanConfiguration_BookCopy_BookCopyType
            ScanConfiguration_BookCopy_Bind
            ScanConfiguration_CatalogShot
            ScanConfiguration_WithPrint_Enable
            ScanConfiguration_Smime_Encryption
            ScanConfiguration_Smime_Signature
            '↓ プリント系設定
            PrintConfiguration_PrintCommon_Copies
            PrintConfiguration_PrintCommon_PaperSource
            PrintConfiguration_PrintCommon_OutputTrayInfo_Auto
            PrintConfiguration_PrintCommon_OutputTrayInfo_OutputTrayID
            PrintConfiguration_PrintCommon_DuplexMode
            PrintConfiguration_PrintCommon_Sort_Enable
            PrintConfiguration_PrintCommon_Sort_Type
            PrintConfiguration_Finishing_Offset
            PrintConfiguration_Finishing_CrossSort
            PrintConfiguration_Finishing_OffsetBetweenJobs
            PrintConfiguration_Finishing_Face
            PrintConfiguration_Finishing_Staple_Enable
            PrintConfiguration_Finishing_Staple_Type
            PrintConfiguration_Finishing_Staple_Direction
            PrintConfiguration_Finishing_Punch_Enable
            PrintConfiguration_Finishing_Punch_Hole
            PrintConfiguration_Finishing_Punch_Direction
            PrintConfiguration_Finishing_Folding_Enable
            PrintConfiguration_Finishing_Folding_Type
            PrintConfiguration_Finishing_BindCreate_Enable
            PrintConfiguration_Finishing_BindCreate_Direction_Auto
            PrintConfiguration_Finishing_BindCreate_Direction_Direction
            PrintConfiguration_Finishing_BindCreate_Width
            PrintConfiguration_Finishing_BindCreate_ReduceShift
            PrintConfiguration_ImagePrintPositionInfo_Nup_Mode
            PrintConfiguration_ImagePrintPositionInfo_Nup_NupModeOrder
            PrintConfiguration_ImagePrintPositionInfo_BookletMode_Booklet
            PrintConfiguration_ImagePrintPositionInfo_BookletMode_BindDirection
            PrintConfiguration_ImagePrintPositionInfo_ImageTrimming_Enable
            PrintConfiguration_ImagePrintPositionInfo_ImageTrimming_Mode
            PrintConfiguration_ImagePrintPositionInfo_Repeat_Enable
            PrintConfiguration_ImagePrintPositionInfo_Repeat_FullPaperSize
            PrintConfiguration_ImagePrintPositionInfo_Repeat_FixedRepeat
            PrintConfiguration_ImagePrintPositionInfo_Repeat_Width
            PrintConfiguration_ImagePrintPositionInfo_Repeat_Space
            PrintConfiguration_PageEditInfo_OhpInterleaving_Enable
            PrintConfiguration_PageEditInfo_OhpInterleaving_OhpInterleavingImage
            PrintConfiguration_PageEditInfo_OhpInterleaving_PaperSource
            PrintConfiguration_PageEditInfo_InterSheet_Enable
            PrintConfiguration_PageEditInfo_InterSheet_FrontCover_Enable
            PrintConfiguration_PageEditInfo_InterSheet_FrontCover_Insertion
            PrintConfiguration_PageEditInfo_InterSheet_FrontCover_PaperSource
            PrintConfiguration_PageEditInfo_InterSheet_BackCover_Enable
            PrintConfiguration_PageEditInfo_InterSheet_BackCover_Insertion
            PrintConfiguration_PageEditInfo_InterSheet_BackCover_PaperSource
            PrintConfiguration_PageEditInfo_InterSheet_MiddleCover_Enable
            PrintConfiguration_PageEditInfo_InterSheet_MiddleCover_Insertion
            ''' <summary>
            ''' MiddleCover_SheetList_ArraySize is 143, with two element fields, PaperSource and
            ''' Page, at 144 and 145. Chapter_PageList_ArraySize (149) and
            ''' InsertImagePageList_ArraySize (152) each carry a single Page member.
            ''' </summary>
            PrintConfiguration_PageEditInfo_InterSheet_MiddleCover_SheetList_ArraySize
            PrintConfiguration_PageEditInfo_InterSheet_MiddleCover_SheetList_Sheet_PaperSource
            PrintConfiguration_PageEditInfo_InterSheet_MiddleCover_SheetList_Sheet_Page
            PrintConfiguration_PageEditInfo_Chapter_Enable
            PrintConfiguration_PageEditInfo_Chapter_Copy
            PrintConfiguration_PageEditInfo_Chapter_PaperSource
            PrintConfiguration_PageEditInfo_Chapter_PageList_ArraySize
            PrintConfiguration_PageEditInfo_Chapter_PageList_Page
            PrintConfiguration_PageEditInfo_InsertImage_Enable
            PrintConfiguration_PageEditInfo_InsertImage_InsertImagePageList_ArraySize
            PrintConfiguration_PageEditInfo_InsertImage_InsertImagePageList_Page
            PrintConfiguration_TextPrintInfo_Stamp_Enable
            PrintConfiguration_TextPrintInfo_Stamp_Only1stPage
            PrintConfiguration_TextPrintInfo_Stamp_TypeSelect
            PrintConfiguration_TextPrintInfo_Stamp_Type
            PrintConfiguration_TextPrintInfo_Stamp_DownloadFileID
            PrintConfiguration_TextPrintInfo_Stamp_Position
            ''' <summary>
            ''' Stamp (160–165), DateStamp (182–187), PageStamp (194–199) and Watermark (209–214)
            ''' each hold six PositionAdjust members. They share the order Horizontal Enable,
            ''' Direction, Value, then Vertical, but each sits at its own base, so one block's
            ''' numbers cannot be reused for another.
            ''' </summary>
            PrintConfiguration_TextPrintInfo_Stamp_PositionAdjust_Horizontal_Enable
            PrintConfiguration_TextPrintInfo_Stamp_PositionAdjust_Horizontal_Direction
            PrintConfiguration_TextPrintInfo_Stamp_PositionAdjust_Horizontal_Value
            PrintConfiguration_TextPrintInfo_Stamp_PositionAdjust_Vertical_Enable
            PrintConfiguration_TextPrintInfo_Stamp_PositionAdjust_Vertical_Direction
            PrintConfiguration_TextPrintInfo_Stamp_PositionAdjust_Vertical_Value
            PrintConfiguration_TextPrintInfo_Stamp_CharacterSize
            PrintConfiguration_TextPrintInfo_Stamp_Color
            PrintConfiguration_TextPrintInfo_Numbering_Enable
            PrintConfiguration_TextPrintInfo_Numbering_Only1stPage
            PrintConfiguration_TextPrintInfo_Numbering_StartDocument
            PrintConfiguration_TextPrintInfo_Numbering_Type
            PrintConfiguration_TextPrintInfo_Numbering_Density
            PrintConfiguration_TextPrintInfo_Numbering_Color
            PrintConfiguration_TextPrintInfo_DateStamp_Enable
            PrintConfiguration_TextPrintInfo_DateStamp_Only1stPage
            PrintConfiguration_TextPrintInfo_DateStamp_DateType
            PrintConfiguration_TextPrintInfo_DateStamp_TimeType
            PrintConfiguration_TextPrintInfo_DateStamp_CharacterSize
            PrintConfiguration_TextPrintInfo_DateStamp_CharacterPoint
            PrintConfiguration_TextPrintInfo_DateStamp_CharacterType
            PrintConfiguration_TextPrintInfo_DateStamp_Position
            PrintConfiguration_TextPrintInfo_DateStamp_PositionAdjust_Horizontal_Enable
            PrintConfiguration_TextPrintInfo_DateStamp_PositionAdjust_Horizontal_Direction
            PrintConfiguration_TextPrintInfo_DateStamp_PositionAdjust_Horizontal_Value
            PrintConfiguration_TextPrintInfo_DateStamp_PositionAdjust_Vertical_Enable
            PrintConfiguration_TextPrintInfo_DateStamp_PositionAdjust_Vertical_Direction
            PrintConfiguration_TextPrintInfo_DateStamp_PositionAdjust_Vertical_Value
            PrintConfiguration_TextPrintInfo_DateStamp_Color
            PrintConfiguration_TextPrintInfo_PageStamp_Enable
            PrintConfiguration_TextPrintInfo_PageStamp_Type
            PrintConfiguration_TextPrintInfo_PageStamp_StartPage
            PrintConfiguration_TextPrintInfo_PageStamp_StartChapter
            PrintConfiguration_TextPrintInfo_PageStamp_Position
            PrintConfiguration_TextPrintInfo_PageStamp_PositionAdjust_Horizontal_Enable
            PrintConfiguration_TextPrintInfo_PageStamp_PositionAdjust_Horizontal_Direction
            PrintConfiguration_TextPrintInfo_PageStamp_PositionAdjust_Horizontal_Value
            PrintConfiguration_TextPrintInfo_PageStamp_PositionAdjust_Vertical_Enable
            PrintConfiguration_TextPrintInfo_PageStamp_PositionAdjust_Vertical_Direction
            PrintConfiguration_TextPrintInfo_PageStamp_PositionAdjust_Vertical_Value
            PrintConfiguration_TextPrintInfo_PageStamp_StampCover
            PrintConfiguration_TextPrintInfo_PageStamp_StampCopyInsert
            PrintConfiguration_TextPrintInfo_PageStamp_StampBlankPageInsert
            PrintConfiguration_TextPrintInfo_PageStamp_Color
            PrintConfiguration_TextPrintInfo_PageStamp_CharacterPoint
            PrintConfiguration_TextPrintInfo_PageStamp_CharacterType
            PrintConfiguration_TextPrintInfo_Watermark_Enable
            PrintConfiguration_TextPrintInfo_Watermark_Type
            PrintConfiguration_TextPrintInfo_Watermark_Density
            PrintConfiguration_TextPrintInfo_Watermark_PositionAdjust_Horizontal_Enable
            PrintConfiguration_TextPrintInfo_Watermark_PositionAdjust_Horizontal_Direction
            PrintConfiguration_TextPrintInfo_Watermark_PositionAdjust_Horizontal_Value
            PrintConfiguration_TextPrintInfo_Watermark_PositionAdjust_Vertical_Enable
            PrintConfiguration_TextPrintInfo_Watermark_PositionAdjust_Vertical_Direction
            PrintConfiguration_TextPrintInfo_Watermark_PositionAdjust_Vertical_Value
            ''' <summary>
            ''' TintBlockWatermark_ takes 215 to 238. Its TintBlock_ sub-block is 234 to 237 and
            ''' Watermark_WatermarkPriority is 238.
            ''' </summary>
            PrintConfiguration_TextPrintInfo_TintBlockWatermark_Enable
            PrintConfiguration_TextPrintInfo_TintBlockWatermark_HidePrinting
            PrintConfiguration_TextPrintInfo_TintBlockWatermark_FixationString_Enable
            PrintConfiguration_TextPrintInfo_TintBlockWatermark_FixationString_FixedID
            PrintConfiguration_TextPrintInfo_TintBlockWatermark_UserString_Enable
            PrintConfiguration_TextPrintInfo_TintBlockWatermark_UserString_DownloadFileID
            PrintConfiguration_TextPrintInfo_TintBlockWatermark_DateTime_Enable
            PrintConfiguration_TextPrintInfo_TintBlockWatermark_DateTime_DateType
            PrintConfiguration_TextPrintInfo_TintBlockWatermark_DateTime_TimeType
            PrintConfiguration_TextPrintInfo_TintBlockWatermark_SerialNumber_Enable
            PrintConfiguration_TextPrintInfo_TintBlockWatermark_DistributionNumber_Enable
            PrintConfiguration_TextPrintInfo_TintBlockWatermark_DistributionNumber_FormNumber
            PrintConfiguration_TextPrintInfo_TintBlockWatermark_DistributionNumber_StartNumber
            PrintConfiguration_TextPrintInfo_TintBlockWatermark_JobNumber_Enable
            PrintConfiguration_TextPrintInfo_TintBlockWatermark_ContentsID_Enable
            PrintConfiguration_TextPrintInfo_TintBlockWatermark_Color
            PrintConfiguration_TextPrintInfo_TintBlockWatermark_Density
            PrintConfiguration_TextPrintInfo_TintBlockWatermark_Angle
            PrintConfiguration_TextPrintInfo_TintBlockWatermark_Style
            PrintConfiguration_TextPrintInfo_TintBlockWatermark_TintBlock_Effect
            PrintConfiguration_TextPrintInfo_TintBlockWatermark_TintBlock_TintBlckPriority
            PrintConfiguration_TextPrintInfo_TintBlockWatermark_TintBlock_Pattern
            PrintConfiguration_TextPrintInfo_TintBlockWatermark_TintBlock_Contrast
            PrintConfiguration_TextPrintInfo_TintBlockWatermark_Watermark_WatermarkPriority
            PrintConfiguration_TextPrintInfo_Overlay_Enable
            PrintConfiguration_TextPrintInfo_Overlay_OverlayID
            PrintConfiguration_TextPrintInfo_Overlay_Only1stPage
            PrintConfiguration_TextPrintInfo_Overlay_Color
            ''' <summary>
            ''' HeaderFooterStamp_ takes 243 to 264. The Header group (253–258) and the Footer group
            ''' (259–264) hold the same six names in the same order, so each Footer member is its
            ''' Header counterpart plus 6.
            ''' </summary>
            PrintConfiguration_TextPrintInfo_HeaderFooterStamp_Enable
            PrintConfiguration_TextPrintInfo_HeaderFooterStamp_HeaderFooterID
            PrintConfiguration_TextPrintInfo_HeaderFooterStamp_Only1stPage
            PrintConfiguration_TextPrintInfo_HeaderFooterStamp_Color
            PrintConfiguration_TextPrintInfo_HeaderFooterStamp_CharacterSize
            PrintConfiguration_TextPrintInfo_HeaderFooterStamp_DistributionNumberInf_NumberString
            PrintConfiguration_TextPrintInfo_HeaderFooterStamp_DistributionNumberInf_FormNumber
            PrintConfiguration_TextPrintInfo_HeaderFooterStamp_DistributionNumberInf_StartNumber
            PrintConfiguration_TextPrintInfo_HeaderFooterStamp_DateTimeInf_DateType
            PrintConfiguration_TextPrintInfo_HeaderFooterStamp_DateTimeInf_TimeType
            PrintConfiguration_TextPrintInfo_HeaderFooterStamp_Header_CharacterString
            PrintConfiguration_TextPrintInfo_HeaderFooterStamp_Header_DistributionNumber_Enable
            PrintConfiguration_TextPrintInfo_HeaderFooterStamp_Header_DateTime_Enable
            PrintConfiguration_TextPrintInfo_HeaderFooterStamp_Header_UserTrackName_Enable
            PrintConfiguration_TextPrintInfo_HeaderFooterStamp_Header_SerialNumber_Enable
            PrintConfiguration_TextPrintInfo_HeaderFooterStamp_Header_JobNumber_Enable
            PrintConfiguration_TextPrintInfo_HeaderFooterStamp_Footer_CharacterString
            PrintConfiguration_TextPrintInfo_HeaderFooterStamp_Footer_DistributionNumber_Enable
            PrintConfiguration_TextPrintInfo_HeaderFooterStamp_Footer_DateTime_Enable
            PrintConfiguration_TextPrintInfo_HeaderFooterStamp_Footer_UserTrackName_Enable
            PrintConfiguration_TextPrintInfo_HeaderFooterStamp_Footer_SerialNumber_Enable
            PrintConfiguration_TextPrintInfo_HeaderFooterStamp_Footer_JobNumber_Enable
            ''' <summary>
            ''' ImageAdjustInfo_ takes 265 to 270. PaperConfiguration_ closes the print block at 271
            ''' to 276.
            ''' </summary>
            PrintConfiguration_ImageAdjustInfo_Front_Horizontal
            PrintConfiguration_ImageAdjustInfo_Front_Vertical
            PrintConfiguration_ImageAdjustInfo_Back_Horizontal
            PrintConfiguration_ImageAdjustInfo_Back_Vertical
            PrintConfiguration_ImageAdjustInfo_Interval
            PrintConfiguration_ImageAdjustInfo_Centering
            PrintConfiguration_PaperConfiguration_A4WithLetter_Enable
            PrintConfiguration_PaperConfiguration_A4WithLetter_Type
            PrintConfiguration_PaperConfiguration_PrintPaperInfo_Type
            PrintConfiguration_PaperConfiguration_PrintPaperInfo_Color
            PrintConfiguration_PaperConfiguration_PrintPaperInfo_Feed2ndSidedPaper
            PrintConfiguration_PaperConfiguration_PrintPaperInfo_WidePaperImagePosition
            '↓ 送信設定
            SendConfiguration_SendGroup
            SendConfiguration_NotificationMode_Notification
            SendConfiguration_NotificationMode_EmailMode_ToInfo
            SendConfiguration_EmailInfo_SubjectNo
            SendConfiguration_EmailInfo_ContentsNo
            SendConfiguration_AddressInfo_SendMode
            SendConfiguration_AddressInfo_EmailMode_ToInfo
            SendConfiguration_AddressInfo_FtpServerMode_User
            SendConfiguration_AddressInfo_FtpServerMode_Password
            SendConfiguration_AddressInfo_FtpServerMode_Folder
            SendConfiguration_AddressInfo_FtpServerMode_Address
            SendConfiguration_AddressInfo_FtpServerMode_PortNo
            SendConfiguration_AddressInfo_FtpServerMode_Proxy
            SendConfiguration_AddressInfo_FtpServerMode_Anonymous
            SendConfiguration_AddressInfo_FtpServerMode_Passive
            SendConfiguration_AddressInfo_SmbMode_Host
            SendConfiguration_AddressInfo_SmbMode_User
            SendConfiguration_AddressInfo_SmbMode_Password
            SendConfiguration_AddressInfo_SmbMode_Folder
            SendConfiguration_AddressInfo_BoxMode_Name
            SendConfiguration_AddressInfo_BoxMode_BoxID
            SendConfiguration_AddressInfo_FaxMode_PhoneNumber
            SendConfiguration_AddressInfo_IfaxMode_ToInfo
            ''' <summary>
            ''' AbbrNo 300, GroupAbbrNo 301, IpAdrfax_ 302–303, Sipfax_TellNo 304 and WebDavMode_
            ''' 305–311 follow. ABBR orders and names these differently, so the plus-273
            ''' correspondence stops at 299.
            ''' </summary>
            SendConfiguration_AddressInfo_AbbrNo
            SendConfiguration_AddressInfo_GroupAbbrNo
            SendConfiguration_AddressInfo_IpAdrfax_Host
            SendConfiguration_AddressInfo_IpAdrfax_PortNo
            SendConfiguration_AddressInfo_Sipfax_TellNo
            SendConfiguration_AddressInfo_WebDavMode_User
            SendConfiguration_AddressInfo_WebDavMode_Password
            SendConfiguration_AddressInfo_WebDavMode_Folder
            SendConfiguration_AddressInfo_WebDavMode_Address
            SendConfiguration_AddressInfo_WebDavMode_PortNo
            SendConfiguration_AddressInfo_WebDavMode_Proxy
            SendConfiguration_AddressInfo_WebDavMode_Ssl
            '↓ ファクス設定
            FaxConfiguration_FaxCommonMode_FaxCapability
            FaxConfiguration_FaxCommonMode_CommLine_AutoInfo
            FaxConfiguration_FaxCommonMode_CommLine_Line
            FaxConfiguration_FaxCommonMode_Overseas
            FaxConfiguration_FaxCommonMode_Ecm
            FaxConfiguration_FaxCommonMode_V34Modem
            FaxConfiguration_FaxCommonMode_InOutSide_Enable
            FaxConfiguration_FaxCommonMode_InOutSide_Side
            FaxConfiguration_FaxCommonMode_NumberOfOriginal
            FaxConfiguration_FaxCommonMode_Check
            FaxConfiguration_FaxSendMode_QuickSend
            FaxConfiguration_FaxSendMode_PasswordSend
            FaxConfiguration_FaxSendMode_PollingSend
            FaxConfiguration_FaxSendMode_FCode
            FaxConfiguration_FaxSendMode_IdSend
            FaxConfiguration_FaxSendMode_Timer_Enable
            FaxConfiguration_FaxSendMode_Timer_TimeAccessValue_Hour
            FaxConfiguration_FaxSendMode_Timer_TimeAccessValue_Minute
            ''' <summary>
            ''' TxSUB, TxPWD and TxSEP are 330 to 332. They sit between the timer members and the
            ''' Ifax capability block.
            ''' </summary>
            FaxConfiguration_FaxSendMode_TxSUB                           ' 2005/10/28  Add  v3.0
            FaxConfiguration_FaxSendMode_TxPWD                           ' 2005/10/28  Add  v3.0
            FaxConfiguration_FaxSendMode_TxSEP                           ' 2005/10/28  Add  v3.0
            ''' <summary>
            ''' IfaxCapability is 333. ResolutionCapability takes 334 to 338, PaperCapability takes
            ''' 339 to 341 and Compression takes 342 to 345.
            ''' </summary>
            FaxConfiguration_IfaxMode_Capability_IfaxCapability
            FaxConfiguration_IfaxMode_Capability_ResolutionCapability_Resol200_100
            FaxConfiguration_IfaxMode_Capability_ResolutionCapability_Resol200_200
            FaxConfiguration_IfaxMode_Capability_ResolutionCapability_Resol300_300
            FaxConfiguration_IfaxMode_Capability_ResolutionCapability_Resol400_400
            FaxConfiguration_IfaxMode_Capability_ResolutionCapability_Resol600_600
            FaxConfiguration_IfaxMode_Capability_PaperCapability_FaxOriginalWidthA4
            FaxConfiguration_IfaxMode_Capability_PaperCapability_FaxOriginalWidthB4
            FaxConfiguration_IfaxMode_Capability_PaperCapability_FaxOriginalWidthA3
            FaxConfiguration_IfaxMode_Capability_Compression_Mh
            FaxConfiguration_IfaxMode_Capability_Compression_Mr
            FaxConfiguration_IfaxMode_Capability_Compression_Mmr
            FaxConfiguration_IfaxMode_Capability_Compression_Jbig
        End Enum


        ''' <summary>
        ''' Category.TCPIP_GENERAL で使います。
        ''' </summary>
        ''' <remarks></remarks>
        Public Enum TCPIP_GENERAL
            ''' <summary>
            ''' 21 members, 0 to 20. Address_ takes 2 to 8, with AutoConfigList at 3 to 5. Dns_
            ''' takes 9 to 20, with DnsSearchDomainList at 14 to 16 and ServerList at 17 to 20.
            ''' </summary>
            Enable = 0
            Ipv6Enable
            Address_IpDefinitionMethod
            Address_AutoConfigList_ArraySize
            Address_AutoConfigList_AutoConfig_Index
            Address_AutoConfigList_AutoConfig_Enable
            Address_IpAddress
            Address_Subnetmask
            Address_Gateway
            Dns_HostName
            Dns_DomainName
            Dns_DnsDomainAutoObtain
            Dns_DnsServerAutoObtain
            Dns_DynamicDnsSetting
            Dns_DnsSearchDomainList_ArraySize
            Dns_DnsSearchDomainList_DnsSearchDomain_Index
            Dns_DnsSearchDomainList_DnsSearchDomain_DomainName
            Dns_ServerList_ArraySize
            Dns_ServerList_Server_Index
            Dns_ServerList_Server_Priority
            Dns_ServerList_Server_IpAddress
        End Enum

        Public Enum TCPIP_GENERAL_IPV6

            ''' <summary>
            ''' Five members, 0 to 4. The blank line inside the enum has no effect on numbering.
            ''' </summary>
            TcpipIpv6Address_Auto = 0
            TcpipIpv6Address_GlobalAddress
            TcpipIpv6Address_PrefixLength
            TcpipIpv6Address_LinkLocalAddress
            TcpipIpv6Address_GatewayAddress
        End Enum

        ''' <summary>
        ''' Category.TCPIP_GENERAL_IPSEC で使います。
        ''' </summary>
        ''' <remarks></remarks>
        Public Enum TCPIP_GENERAL_IPSEC
            ''' <summary>
            ''' 23 members, 0 to 22. IkeInfoList takes 1 to 5, followed by EffectiveTime 6 and
            ''' DiffieHellmanGroup 7. IpsecSaInfoList takes 8 to 14, followed by ScrapTime 15.
            ''' PfsInfoList takes 16 to 22.
            ''' </summary>
            TcpipIpsec_Enable = 0
            TcpipIpsec_Ike_IkeInfoList_ArraySize
            TcpipIpsec_Ike_IkeInfoList_IkeInfo_Index
            TcpipIpsec_Ike_IkeInfoList_IkeInfo_Entry
            TcpipIpsec_Ike_IkeInfoList_IkeInfo_EncryptionAlgorithm
            TcpipIpsec_Ike_IkeInfoList_IkeInfo_AuthenticationAlgorithm
            TcpipIpsec_Ike_EffectiveTime
            TcpipIpsec_Ike_DiffieHellmanGroup
            TcpipIpsec_IpsecSa_IpsecSaInfoList_ArraySize
            TcpipIpsec_IpsecSa_IpsecSaInfoList_IpsecSaInfo_Index
            TcpipIpsec_IpsecSa_IpsecSaInfoList_IpsecSaInfo_Entry
            TcpipIpsec_IpsecSa_IpsecSaInfoList_IpsecSaInfo_SecurityProtocol
            TcpipIpsec_IpsecSa_IpsecSaInfoList_IpsecSaInfo_EspEncryptionAlgorithm
            TcpipIpsec_IpsecSa_IpsecSaInfoList_IpsecSaInfo_EspAuthAlgorithm
            TcpipIpsec_IpsecSa_IpsecSaInfoList_IpsecSaInfo_AhAuthAlgorithm
            TcpipIpsec_IpsecSa_ScrapTime
            TcpipIpsec_CorrespondencePartAddress_PfsInfoList_ArraySize
            TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_Index
            TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_Entry
            TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_PerfectForwardSecrecy
            TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_Address
            TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_PreSharedKey
            TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_CapsuleMode
        End Enum

        ''' <summary>
        ''' Category.ROW_PORT で使います。
        ''' </summary>
        ''' <remarks></remarks>
        Public Enum ROW_PORT
            ''' <summary>
            ''' The whole enum is a single list: ArraySize 0, then per-port Index, Enable and PortNo
            ''' at 1 to 3. PrintSetting_ takes 4 to 9.
            ''' </summary>
            PortInfoList_ArraySize = 0
            PortInfoList_PortInfo_Index
            PortInfoList_PortInfo_Enable
            PortInfoList_PortInfo_PortNo
            PortInfoList_PortInfo_PrintSetting_Enable
            PortInfoList_PortInfo_PrintSetting_PrintNumber
            PortInfoList_PortInfo_PrintSetting_Duplex
            PortInfoList_PortInfo_PrintSetting_Staple
            PortInfoList_PortInfo_PrintSetting_Punch
            PortInfoList_PortInfo_PrintSetting_Binding
        End Enum

        ''' <summary>
        ''' Category.FILTERING で使います。
        ''' </summary>
        ''' <remarks></remarks>
        Public Enum FILTERING
            ''' <summary>
            ''' Admission takes 0 to 4 and Rejection repeats the same five names at 5 to 9. Each
            ''' Rejection member is its Admission counterpart plus 5; for example, EndAddress is 4
            ''' and 9.
            ''' </summary>
            Admission_Enable = 0
            Admission_AddressRangeList_ArraySize
            Admission_AddressRangeList_AddressRange_Index
            Admission_AddressRangeList_AddressRange_StartAddress
            Admission_AddressRangeList_AddressRange_EndAddress
            Rejection_Enable
            Rejection_AddressRangeList_ArraySize
            Rejection_AddressRangeList_AddressRange_Index
            Rejection_AddressRangeList_AddressRange_StartAddress
            Rejection_AddressRangeList_AddressRange_EndAddress
        End Enum

        ''' <summary>
        ''' Category.NETWARE で使います。
        ''' </summary>
        ''' <remarks></remarks>
        Public Enum NETWARE
            ''' <summary>
            ''' 18 members, 0 to 17. PServerList takes 5 to 13, with nine members counting its
            ''' ArraySize. NPrinterList takes 14 to 17.
            ''' </summary>
            Enable = 0
            FrameType
            PrintMode
            EnableAuthenticationSystem
            EnableIpx
            PServerList_ArraySize
            PServerList_PServer_Index
            PServerList_PServer_Mode
            PServerList_PServer_Name
            PServerList_PServer_Password
            PServerList_PServer_FileServer
            PServerList_PServer_Tree
            PServerList_PServer_Context
            PServerList_PServer_QueueScanRate
            NPrinterList_ArraySize
            NPrinterList_NPrinter_Index
            NPrinterList_NPrinter_Name
            NPrinterList_NPrinter_Number
        End Enum


        ''' <summary>
        ''' Category.LDAP で使います。
        ''' </summary>
        ''' <remarks></remarks>
        Public Enum LDAP
            ''' <summary>
            ''' 35 members, 0 to 34. After Enable and DefaultServer, everything from
            ''' ServerList_ArraySize (2) to MaxResult (34) is a per-server field. The nested
            ''' AuthenticationUserList takes 28 to 32.
            ''' </summary>
            Enable = 0
            DefaultServer
            ServerList_ArraySize
            ServerList_Server_Index
            ServerList_Server_ServerName
            ServerList_Server_ServerAddress
            ServerList_Server_SslOn
            ServerList_Server_PortNo
            ServerList_Server_SslPortNo
            ''' <summary>
            ''' CheckCertificate through LapseConfirmation are 9 to 14 here. The same six-name run
            ''' appears in MAIL_RECEIVE at 12–17, TCP_SOCKET at 4–9, MAIL_SEND at 9–14 and WEBDAV at
            ''' 7–12. SMIME (7–11) and WEBSERVICE (3–7) use the run without CN, so their numbers do
            ''' not line up with the others.
            ''' </summary>
            ServerList_Server_CheckCertificate      ' V4.0
            ServerList_Server_ExpirationDate        ' V4.0
            ServerList_Server_CN                    ' V4.0
            ServerList_Server_KeyDirections         ' V4.0
            ServerList_Server_Chain                 ' V4.0
            ServerList_Server_LapseConfirmation     ' V4.0
            ServerList_Server_AuthenticationMethod
            ServerList_Server_ServerAuthenticationMethod    ' deleted item added
            ServerList_Server_Referral
            ServerList_Server_LdapSearch
            ServerList_Server_TimeOut
            ServerList_Server_DefaultSearchCondition_Name
            ServerList_Server_DefaultSearchCondition_MailAddress
            ServerList_Server_DefaultSearchCondition_FaxNo
            ServerList_Server_DefaultSearchCondition_LastName
            ServerList_Server_DefaultSearchCondition_FirstName
            ServerList_Server_DefaultSearchCondition_CityName
            ServerList_Server_DefaultSearchCondition_Organization
            ServerList_Server_DefaultSearchCondition_OrganizationUnit
            ServerList_Server_AuthenticationUserList_ArraySize
            ServerList_Server_AuthenticationUserList_AuthenticationUser_Index
            ServerList_Server_AuthenticationUserList_AuthenticationUser_User
            ServerList_Server_AuthenticationUserList_AuthenticationUser_Password
            ServerList_Server_AuthenticationUserList_AuthenticationUser_DomainName
            ServerList_Server_SearchBase
            ServerList_Server_MaxResult
        End Enum

        ''' <summary>
        ''' Category.MAIL_RECEIVE で使います。
        ''' </summary>
        ''' <remarks></remarks>
        Public Enum MAIL_RECEIVE
            ''' <summary>
            ''' 22 members, 0 to 21. AutoReceive (6) and AutoReceiveCheck_Enable (20) are separate,
            ''' as are PollingInterval (7) and AutoReceiveCheck_PollingInterval (21). PortNo (3) and
            ''' SslTslPortNo (18) are also separate.
            ''' </summary>
            Enable = 0
            ServerType
            ServerAddress
            PortNo
            User
            Password
            AutoReceive
            PollingInterval
            ReplayMdn
            TimeOut
            Apop
            UserSslTsl          ' V2.0
            CheckCertificate    ' V2.0
            ExpirationDate      ' V2.0
            CN                  ' V2.0
            KeyDirections       ' V2.0
            Chain               ' V2.0
            LapseConfirmation   ' V2.0
            SslTslPortNo
            MdnResult           ' V3.0
            AutoReceiveCheck_Enable
            AutoReceiveCheck_PollingInterval
        End Enum

        ''' <summary>
        ''' Category.MAIL_RECEIVE_SMTP で使います。
        ''' </summary>
        ''' <remarks></remarks>
        Public Enum MAIL_RECEIVE_SMTP
            ''' <summary>
            ''' 27 members, 0 to 26. AuthSettingList takes 6 to 10 and the AuthenticationMethod
            ''' flags take 11 to 14. AdmissionDomain takes 15 to 19 and RejectionDomain takes 20 to
            ''' 24, so each rejection member is its admission counterpart plus 5. DsnResult and
            ''' MaxConnectCount end the enum at 25 and 26.
            ''' </summary>
            Enable = 0
            SslType
            PortNo
            SslPortNo
            TimeOut
            Authentication_Type
            Authentication_AuthSettingList_ArraySize
            Authentication_AuthSettingList_AuthSetting_Index
            Authentication_AuthSettingList_AuthSetting_Entry
            Authentication_AuthSettingList_AuthSetting_User
            Authentication_AuthSettingList_AuthSetting_Password
            Authentication_AuthenticationMethod_Login
            Authentication_AuthenticationMethod_Plain
            Authentication_AuthenticationMethod_CramMd5
            Authentication_AuthenticationMethod_DigestMd5
            DomainFilter_AdmissionDomain_Enable
            DomainFilter_AdmissionDomain_DomainInfoList_ArraySize
            DomainFilter_AdmissionDomain_DomainInfoList_DomainInfo_Index
            DomainFilter_AdmissionDomain_DomainInfoList_DomainInfo_Entry
            DomainFilter_AdmissionDomain_DomainInfoList_DomainInfo_Domain
            DomainFilter_RejectionDomain_Enable
            DomainFilter_RejectionDomain_DomainInfoList_ArraySize
            DomainFilter_RejectionDomain_DomainInfoList_DomainInfo_Index
            DomainFilter_RejectionDomain_DomainInfoList_DomainInfo_Entry
            DomainFilter_RejectionDomain_DomainInfoList_DomainInfo_Domain
            DsnResult           ' V3.0
            MaxConnectCount     ' V4.0
        End Enum

        ''' <summary>
        ''' Category.BONJOUR で使います。
        ''' </summary>
        ''' <remarks></remarks>
        Public Enum BONJOUR
            ''' <summary>
            ''' Two members: Enable 0 and BonjourName 1.
            ''' </summary>
            Enable = 0
            BonjourName
        End Enum

        ''' <summary>
        ''' Category.TCP_SOCKET で使います。
        ''' </summary>
        ''' <remarks></remarks>
        Public Enum TCP_SOCKET
            ''' <summary>
            ''' 12 members, 0 to 11. PortNo (1), SslPortNo (3) and AsciiModePortNo (11) are three
            ''' distinct port fields.
            ''' </summary>
            Enable = 0
            PortNo
            UserSslTsl
            SslPortNo   ' 2005/09/13  Add v2.0
            CheckCertificate
            ExpirationDate
            CN
            KeyDirections
            Chain
            LapseConfirmation
            AsciiMode
            AsciiModePortNo
        End Enum

        ''' <summary>
        ''' Category.NETWORK_FAX_DETAIL で使います。
        ''' </summary>
        ''' <remarks></remarks>
        Public Enum NETWORK_FAX_DETAIL
            ''' <summary>
            ''' SmtpSend_ takes 0 to 1 and SmtpReceive_ takes 2 to 4. Only the receive side has an
            ''' Enable member.
            ''' </summary>
            SmtpSend_PortNo = 0
            SmtpSend_TimeOut
            SmtpReceive_Enable
            SmtpReceive_PortNo
            SmtpReceive_TimeOut
        End Enum

        ''' <summary>
        ''' Category.MAIL_SEND で使います。
        ''' </summary>
        ''' <remarks></remarks>
        Public Enum MAIL_SEND
            ''' <summary>
            ''' 29 members, 0 to 28. From sits on its own line as 4, distinct from FromSelect at 23.
            ''' Authentication_ takes 17 to 22, TimeOut is 24, ServerLimit_ is 25–26 and
            ''' BinaryDivision_ is 27–28.
            ''' </summary>
            Enable = 0
            ScanSending
            ServerAddress
            PortNo
            From
            ReplyTo
            UserSslTsl      ' 2005/09/13  Add v2.0
            SslTslPortNo
            EncryptionSetting   ' 2005/09/13  Add v2.0
            CheckCertificate
            ExpirationDate
            CN
            KeyDirections
            Chain
            LapseConfirmation
            StatusNotify
            TotalCounterNotify
            Authentication_Type         ' V4.0
            Authentication_PopBeforeSmtpSetting ' V4.0
            Authentication_SmtpAuthSetting_UseUserAuthentication
            Authentication_SmtpAuthSetting_User
            Authentication_SmtpAuthSetting_Password
            Authentication_SmtpAuthSetting_Realm        ' V4.0
            FromSelect                      ' V4.0
            TimeOut                         ' 2009/08/18 Add V4.5
            ServerLimit_Enable              ' V5.0
            ServerLimit_LimitSize
            BinaryDivision_Enable
            BinaryDivision_DivisionSize
        End Enum

        ''' <summary>
        ''' Category.SMIME で使います。
        ''' </summary>
        ''' <remarks></remarks>
        Public Enum SMIME
            ''' <summary>
            ''' Condition takes 0 and Enable is 1, unlike most enums here, where Enable is the
            ''' member set to 0.
            ''' </summary>
            Condition = 0
            Enable
            Signature
            Encryption
            UntrustedMail
            AutomaticObtain         ' V4.0
            PrintInfomation         ' V3.0
            CheckCertificate
            ExpirationDate
            KeyDirections
            Chain
            LapseConfirmation       ' V4.0
        End Enum

        ''' <summary>
        ''' Category.NETWORK_FAX で使います。
        ''' </summary>
        ''' <remarks></remarks>
        Public Enum NETWORK_FAX
            ''' <summary>
            ''' Five members, 0 to 4. NetworkFaxSetting_SipFax_ takes 2 and 3, and CompressMono
            ''' closes the enum at 4.
            ''' </summary>
            Report_NetworkFaxError = 0      ' V5.0
            NetworkFaxSetting_Type
            NetworkFaxSetting_SipFax_IpAddress
            NetworkFaxSetting_SipFax_PortNo
            NetworkFaxSetting_CompressMono   ' V5.051y
        End Enum

        ''' <summary>
        ''' Category.REFER_LICENCE で使います。
        ''' </summary>
        ''' <remarks></remarks>
        Public Enum REFER_LICENCE
            ''' <summary>
            ''' A single list: ArraySize 0, then per-group ReferGroupNo, ReferGroupName and
            ''' ReferPossibleLevel at 1 to 3.
            ''' </summary>
            ReferLicenceGroupList_ArraySize = 0
            ReferLicenceGroupList_ReferLicenceGroup_ReferGroupNo
            ReferLicenceGroupList_ReferLicenceGroup_ReferGroupName
            ReferLicenceGroupList_ReferLicenceGroup_ReferPossibleLevel
        End Enum

        ''' <summary>
        ''' Category.WEBDAVSERVER で使います。
        ''' </summary>
        ''' <remarks></remarks>
        Public Enum WEBDAVSERVER
            ''' <summary>
            ''' Enable 0, SSL 1, then three counter-password members at 2 to 4: the new value, the
            ''' current value and the repeated value.
            ''' </summary>
            Enable = 0
            SSL
            CounterPassword
            CurrentCounterPassword
            CounterPasswordRe
        End Enum

        ''' <summary>
        ''' Category.WEBDAV で使います。
        ''' </summary>
        ''' <remarks></remarks>
        Public Enum WEBDAV
            ''' <summary>
            ''' 13 members, 0 to 12. Proxy_ takes 1 to 4, followed by TimeOut 5,
            ''' CertificationCharSet 6 and the certificate-check run.
            ''' </summary>
            Enable = 0
            Proxy_ServerAddress
            Proxy_PortNo
            Proxy_UserName
            Proxy_Password
            TimeOut
            CertificationCharSet
            CheckCertificate
            ExpirationDate
            CN
            KeyDirections
            Chain
            LapseConfirmation
        End Enum

        ''' <summary>
        ''' Category.WEBSERVICE で使います。
        ''' </summary>
        ''' <remarks></remarks>
        Public Enum WEBSERVICE
            ''' <summary>
            ''' 17 members, 0 to 16. WebService_ takes 0 to 7, PrintService_ takes 8 to 11 and
            ''' ScanService_ takes 12 to 16. Only ScanService has a TimeOut.
            ''' </summary>
            WebService_EnableSsl = 0
            WebService_FriendlyName
            WebService_PublicationService
            WebService_CheckCertificate
            WebService_ExpirationDate
            WebService_KeyDirections
            WebService_Chain
            WebService_LapseConfirmation
            PrintService_Enable
            PrintService_PrinterName
            PrintService_PlaceName
            PrintService_PrinterInfo
            ScanService_Enable
            ScanService_ScannerName
            ScanService_PlaceName
            ScanService_ScannerInfo
            ScanService_TimeOut
        End Enum

        ''' <summary>
        ''' Category.BOX で使います。
        ''' </summary>
        ''' <remarks></remarks>
        Public Enum BOX
            ''' <summary>
            ''' Three members, 0 to 2.
            ''' </summary>
            BoxScanToUsb = 0
            UsbPrint
            UsbToBox
        End Enum
#End Region

#Region "enum send name field"

        ''' <summary>
        ''' 送信先情報省略名
        ''' </summary>
        ''' <remarks></remarks>
        Public Enum ABBR
            ''' <summary>
            ''' 73 members, 0 to 72. AbbrNo, Name, SearchKey and WellUse are 0 to 3.
            ''' SendConfiguration takes 4 to 38 and FaxConfiguration takes 39 to 72; see PROGRAM_KEY
            ''' for where these line up with its values plus 273.
            ''' </summary>
            AbbrNo = 0
            Name
            SearchKey
            WellUse
            SendConfiguration_SendGroup
            SendConfiguration_NotificationMode_Notification
            SendConfiguration_NotificationMode_EmailMode_ToInfo
            SendConfiguration_EmailInfo_SubjectNo
            SendConfiguration_EmailInfo_ContentsNo
            SendConfiguration_AddressInfo_SendMode
            SendConfiguration_AddressInfo_EmailMode_ToInfo
            SendConfiguration_AddressInfo_FtpServerMode_User
            SendConfiguration_AddressInfo_FtpServerMode_Password
            SendConfiguration_AddressInfo_FtpServerMode_Folder
            SendConfiguration_AddressInfo_FtpServerMode_Address
            SendConfiguration_AddressInfo_FtpServerMode_PortNo
            SendConfiguration_AddressInfo_FtpServerMode_Proxy
            SendConfiguration_AddressInfo_FtpServerMode_Anonymous
            SendConfiguration_AddressInfo_FtpServerMode_Passive
            SendConfiguration_AddressInfo_SmbMode_Host
            SendConfiguration_AddressInfo_SmbMode_User
            SendConfiguration_AddressInfo_SmbMode_Password
            SendConfiguration_AddressInfo_SmbMode_Folder
            SendConfiguration_AddressInfo_BoxMode_Name
            SendConfiguration_AddressInfo_BoxMode_BoxID
            SendConfiguration_AddressInfo_FaxMode_PhoneNumber
            SendConfiguration_AddressInfo_IfaxMode_ToInfo
            ''' <summary>
            ''' SipFaxMode_PhoneNumber is 27, IpAddressFaxMode_ is 28–29, WebDavMode_ is 30–36, and
            ''' AddressInfo_AbbrNo and AddressInfo_GroupAbbrNo are 37 and 38. The top-level AbbrNo
            ''' (0) is a different member from AddressInfo_AbbrNo (37).
            ''' </summary>
            SendConfiguration_AddressInfo_SipFaxMode_PhoneNumber
            SendConfiguration_AddressInfo_IpAddressFaxMode_Address
            SendConfiguration_AddressInfo_IpAddressFaxMode_PortNo
            SendConfiguration_AddressInfo_WebDavMode_User
            SendConfiguration_AddressInfo_WebDavMode_Password
            SendConfiguration_AddressInfo_WebDavMode_Folder
            SendConfiguration_AddressInfo_WebDavMode_Address
            SendConfiguration_AddressInfo_WebDavMode_PortNo
            SendConfiguration_AddressInfo_WebDavMode_Proxy
            SendConfiguration_AddressInfo_WebDavMode_Ssl
            SendConfiguration_AddressInfo_AbbrNo
            SendConfiguration_AddressInfo_GroupAbbrNo
            ''' <summary>
            ''' These 34 fax members keep the same names and order as PROGRAM_KEY's fax block, from
            ''' FaxCapability 39 here to Compression_Jbig 72.
            ''' </summary>
            FaxConfiguration_FaxCommonMode_FaxCapability
            FaxConfiguration_FaxCommonMode_CommLine_AutoInfo
            FaxConfiguration_FaxCommonMode_CommLine_Line
            FaxConfiguration_FaxCommonMode_Overseas
            FaxConfiguration_FaxCommonMode_Ecm
            FaxConfiguration_FaxCommonMode_V34Modem
            FaxConfiguration_FaxCommonMode_InOutSide_Enable
            FaxConfiguration_FaxCommonMode_InOutSide_Side
            FaxConfiguration_FaxCommonMode_NumberOfOriginal
            FaxConfiguration_FaxCommonMode_Check
            FaxConfiguration_FaxSendMode_QuickSend
            FaxConfiguration_FaxSendMode_PasswordSend
            FaxConfiguration_FaxSendMode_PollingSend
            FaxConfiguration_FaxSendMode_FCode
            FaxConfiguration_FaxSendMode_IdSend
            FaxConfiguration_FaxSendMode_Timer_Enable
            FaxConfiguration_FaxSendMode_Timer_TimeAccessValue_Hour
            FaxConfiguration_FaxSendMode_Timer_TimeAccessValue_Minute
            FaxConfiguration_FaxSendMode_TxSUB                           ' 2005/10/28  Add  v3.0
            FaxConfiguration_FaxSendMode_TxPWD                           ' 2005/10/28  Add  v3.0
            FaxConfiguration_FaxSendMode_TxSEP                           ' 2005/10/28  Add  v3.0
            FaxConfiguration_IfaxMode_Capability_IfaxCapability
            FaxConfiguration_IfaxMode_Capability_ResolutionCapability_Resol200_100
            FaxConfiguration_IfaxMode_Capability_ResolutionCapability_Resol200_200
            FaxConfiguration_IfaxMode_Capability_ResolutionCapability_Resol300_300
            FaxConfiguration_IfaxMode_Capability_ResolutionCapability_Resol400_400
            FaxConfiguration_IfaxMode_Capability_ResolutionCapability_Resol600_600
            FaxConfiguration_IfaxMode_Capability_PaperCapability_FaxOriginalWidthA4
            FaxConfiguration_IfaxMode_Capability_PaperCapability_FaxOriginalWidthB4
            FaxConfiguration_IfaxMode_Capability_PaperCapability_FaxOriginalWidthA3
            FaxConfiguration_IfaxMode_Capability_Compression_Mh
            FaxConfiguration_IfaxMode_Capability_Compression_Mr
            FaxConfiguration_IfaxMode_Capability_Compression_Mmr
            FaxConfiguration_IfaxMode_Capability_Compression_Jbig
        End Enum

        ''' <summary>
        ''' グループ送信先情報省略名
        ''' </summary>
        ''' <remarks></remarks>
        Public Enum GROUP_ABBR
            ''' <summary>
            ''' GroupAbbrNo 0, Name 1 and SendGroup 2, then a list whose ArraySize is 3 and whose
            ''' only element field, AbbrNo, is 4, with no Index member. GroupAbbrNo here is 0, while
            ''' ABBR's SendConfiguration_AddressInfo_GroupAbbrNo is 38.
            ''' </summary>
            GroupAbbrNo = 0
            Name
            SendGroup
            AbbrNoList_ArraySize
            AbbrNoList_AbbrNo
        End Enum

#End Region

    End Class

End Namespace
