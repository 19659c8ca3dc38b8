Namespace GUI.MdiChild.AdminSetting.Common

    ''' <summary>
    ''' 管理者設定・プログラムキー詳細設定で使う定数
    ''' </summary>
    Public Class CConst

        ''' <summary>
        ''' 管理者設定の設定項目
        ''' </summary>
        Public Enum TypeAdminSetting
            ''' <summary>
            ''' Members carry no explicit values, so each takes its position counted from 0:
            ''' ctlAdminEmail is 0, ctlAdminName is 1, and ctlWorkingDaySettingYear, the last of 376
            ''' members, is 375. Names are kept in alphabetical order ignoring case. Adding a member
            ''' in its sorted place therefore shifts the number of every member after it, and
            ''' anything that keeps these values as integers rather than names would then point at a
            ''' different item.
            ''' </summary>
            ctlAdminEmail
            ctlAdminName
            ctlAdminPhone
            ctlAdminSettingLevel
            ctlAnsweringDevice
            ctlAppleTalkEnable
            ctlAppleTalkPrinterName
            ctlAppleTalkZone
            ctlAutoCircuitChange
            ctlAutoConfig
            ctlBonjourEnable
            ctlBonjourName
            ctlBoxScanToUsb
            ctlCompressCompactPDF
            ctlCompressJPEG
            ctlCompressMono
            ctlCorpURL
            ctlDeviceName
            ctlDfsSetting
            ctlDialType
            ctlDialType2nd
            ctlDirectHosting
            ctlDnsDomainAutoObtain
            ''' <summary>
            ''' Value 23. In CDnsSetting the domain name has no control of its own. This member
            ''' serves there only as the key that fetches the domain name definition passed to the
            ''' host name control. None of the display, value, control, default or visibility
            ''' switches has a case for it.
            ''' </summary>
            ctlDnsDomainName
            ''' <summary>
            ''' Value 24. In CDnsSetting this one member stands for a composite control whose
            ''' default is built from the host name, the domain name and the first three search
            ''' domain entries together.
            ''' </summary>
            ctlDnsHostName
            ctlDnsSearchDomainAutoObtain
            ''' <summary>
            ''' Only the first of these three appears in CDnsSetting, as the key for the single
            ''' search domain definition. The second and third have no case there at all.
            ''' </summary>
            ctlDnsSearchDomainName1
            ctlDnsSearchDomainName2
            ctlDnsSearchDomainName3
            ctlDnsServerAutoObtain
            ''' <summary>
            ''' These are spelled DNS in capitals yet still placed by case-insensitive order. In
            ''' CDnsSetting servers 1, 2 and 3 read DNSServerList indexes 0, 1 and 2, and all three
            ''' share one IP address definition.
            ''' </summary>
            ctlDNSServerSetting1
            ctlDNSServerSetting2
            ctlDNSServerSetting3
            ctlDynamicDnsSetting
            ctlFaxID
            ctlFaxIDMulti
            ctlFaxIdName
            ctlFtpPortNo
            ctlFtpSending
            ctlFtpServer
            ctlFtpTimeOut
            ctlGateway
            ctlGraphicOutline
            ctlHDDOverWrite
            ctlIntervalOfRedial
            ctlIpAddress
            ctlIpDefinitionMethod
            ctlIPFiltering
            ctlIPFilteringAdmissionEnable
            ''' <summary>
            ''' Admission ranges 1 to 5 take values 49 to 53 and rejection ranges 1 to 5 take 55 to
            ''' 59, with ctlIPFilteringRejectionEnable at 54 between them.
            ''' </summary>
            ctlIPFilteringAdmissionRange1
            ctlIPFilteringAdmissionRange2
            ctlIPFilteringAdmissionRange3
            ctlIPFilteringAdmissionRange4
            ctlIPFilteringAdmissionRange5
            ctlIPFilteringRejectionEnable
            ctlIPFilteringRejectionRange1
            ctlIPFilteringRejectionRange2
            ctlIPFilteringRejectionRange3
            ctlIPFilteringRejectionRange4
            ctlIPFilteringRejectionRange5
            ctlIppAcceptingJob
            ctlIppAuthSetting
            ctlIppInfo
            ctlIppJobAttribute
            ctlIppJobCancel
            ctlIppJobEnable
            ctlIppJobOperation
            ctlIppLocation
            ctlIppPrinterAttribute
            ctlIppPrinterName
            ''' <summary>
            ''' Printer URIs 1 to 8 are consecutive, 70 to 77, because single digits sort the same
            ''' way as numbers.
            ''' </summary>
            ctlIppPrinterUri1
            ctlIppPrinterUri2
            ctlIppPrinterUri3
            ctlIppPrinterUri4
            ctlIppPrinterUri5
            ctlIppPrinterUri6
            ctlIppPrinterUri7
            ctlIppPrinterUri8
            ctlIppPrintJob
            ctlIppSetting
            ctlIpsecDiffieHellmanGroup
            ctlIpsecEffectiveTime
            ctlIpsecEnable
            ctlIpsecIke
            ctlIpsecIke1
            ctlIpsecIke2
            ctlIpsecIke3
            ctlIpsecIke4
            ctlIpsecPfs
            ctlIpsecPfs1
            ''' <summary>
            ''' Sorting is by text, not number, so ctlIpsecPfs10 sits between ctlIpsecPfs1 and
            ''' ctlIpsecPfs2: its value is 90, with ctlIpsecPfs1 at 89 and ctlIpsecPfs2 at 91. Code
            ''' that derives a member from its digit, such as adding 9 to ctlIpsecPfs1 to reach the
            ''' tenth, would land on ctlIpsecPfs9 (98) instead.
            ''' </summary>
            ctlIpsecPfs10
            ctlIpsecPfs2
            ctlIpsecPfs3
            ctlIpsecPfs4
            ctlIpsecPfs5
            ctlIpsecPfs6
            ctlIpsecPfs7
            ctlIpsecPfs8
            ctlIpsecPfs9
            ''' <summary>
            ''' ctlIpsecSa is 99 and is followed by ctlIpsecSa1 to ctlIpsecSa8 at 100 to 107. With
            ''' no two-digit member, numeric and text order agree here, unlike the Pfs group.
            ''' </summary>
            ctlIpsecSa
            ctlIpsecSa1
            ctlIpsecSa2
            ctlIpsecSa3
            ctlIpsecSa4
            ctlIpsecSa5
            ctlIpsecSa6
            ctlIpsecSa7
            ctlIpsecSa8
            ctlIpsecScrapTime
            ctlIpv6Auto
            ctlIpv6DnsServerAutoObtain
            ctlIpv6GatewayAddress
            ctlIpv6GlobalAddress
            ctlIpv6LinkLocalAddress
            ctlIpv6PrefixLength
            ctlIPXSettingEnable
            ctlLdapAuthSetting
            ctlLdapCheckCertificate
            ctlLdapConnectTest
            ctlLdapDefaultServer
            ctlLdapEnable
            ctlLdapMaxResult
            ctlLdapPortNo
            ctlLdapReferral
            ctlLdapSearch
            ctlLdapSearchBase
            ctlLdapServerAddress
            ctlLdapServerAuthMethod
            ctlLdapServerName
            ctlLdapSslOn
            ctlLdapSslPortNo
            ctlLdapTimeOut
            ctlLine2Setting
            ctlLlmnr
            ctlLocation
            ctlLowPowerValue
            ctlMailReceiveApop
            ctlMailReceiveAutoReceive
            ctlMailReceiveChain
            ctlMailReceiveCheckCertificate
            ctlMailReceiveCN
            ctlMailReceiveEnable
            ctlMailReceiveExpirationDate
            ctlMailReceiveKeyDirections
            ctlMailReceiveLapseConfirmation
            ctlMailReceiveMdnResult
            ctlMailReceivePassword
            ctlMailReceivePortNo
            ctlMailReceiveServerAddress
            ctlMailReceiveSslTslPortNo
            ctlMailReceiveTimeOut
            ctlMailReceiveUserName
            ctlMailReceiveUserSslTsl
            ctlMailSendAuthSetting
            ctlMailSendBinaryDivision
            ctlMailSendChain
            ctlMailSendCheckCertificate
            ctlMailSendCN
            ctlMailSendEnable
            ctlMailSendExpirationDate
            ctlMailSendFrom
            ctlMailSendKeyDirections
            ctlMailSendLapseConfirmation
            ctlMailSendPortNo
            ctlMailSendScanSending
            ctlMailSendServerAddress
            ctlMailSendServerLimit
            ctlMailSendSslTslPortNo
            ctlMailSendStatusNotify
            ctlMailSendTimeOut
            ctlMailSendTotalCounterNotify
            ctlMailSendUserEncryption
            ctlMailSendUserSslTsl
            ctlMlRcvSmtpAuthSetting
            ctlMlRcvSmtpAuthType
            ctlMlRcvSmtpCramMd5Use
            ctlMlRcvSmtpDigestMd5Use
            ctlMlRcvSmtpDomainFilterAdmission
            ctlMlRcvSmtpDomainFilterRejection
            ctlMlRcvSmtpDsnResult
            ctlMlRcvSmtpEnable
            ctlMlRcvSmtpLoginUse
            ctlMlRcvSmtpMaxConnectCount
            ctlMlRcvSmtpPlainUse
            ctlMlRcvSmtpPortNo
            ctlMlRcvSmtpSslPortNo
            ctlMlRcvSmtpSslType
            ctlMlRcvSmtpTimeOut
            ctlNetBiosName
            ctlNetWarePrintMode
            ctlNetworkFax
            ctlNetworkFaxCompressMono
            ctlNetworkFaxError
            ctlNetworkFaxIPAdressFaxColorPermission
            ctlNetworkFaxIPAdressFaxCompatibleSetting
            ctlNetworkFaxSipAdapterIPAddress
            ctlNetworkFaxSipAdapterPortNo
            ctlNetworkFaxType
            ctlNetworkSettingFrameType
            ctlNPrinterPrinterName
            ctlNPrinterPrinterNo
            ctlNtlmSetting
            ctlNtlmUserAuth
            ctlNtpAutoTimeSetting
            ctlNtpEnable
            ctlNtpIpv6ServerAddressAutoObtain
            ctlNtpPollingTime
            ctlNtpPortNo
            ctlNtpServerAddress
            ctlNumberOfReceive
            ctlNumberOfReceive2nd
            ctlNumberOfRedial
            ctlOcrSetting
            ctlOnlineURL
            ctlOpenAPIPortNo
            ctlOpenAPISSLPortNo
            ctlPasswordAgreement
            ctlPrimaryWinsServerIpAddress
            ctlPrintFunctionEnable
            ctlPrintReceiversName
            ctlPrintServiceEnable
            ctlPrintServiceName
            ctlPrintServicePlaceName
            ctlPrintServicePrinterInfo
            ctlPrintServicePrinterName
            ctlProductURL
            ctlProxyPortNo
            ctlProxyServerAddress
            ctlPServerFileServer
            ctlPServerMode
            ctlPServerNdsContext
            ctlPServerNdsTree
            ctlPServerPassword
            ctlPServerQueueScanRate
            ctlPServerServerName
            ctlRawPort1
            ctlRawPort2
            ctlRawPort3
            ctlRawPort4
            ctlRawPort5
            ctlRawPort6
            ctlReceiveType
            ''' <summary>
            ''' The two-digit suffixes 01 to 20 keep text order and numeric order the same. These
            ''' twenty members therefore run consecutively from 242 to 261, and level n is
            ''' ctlReferLevel01 plus n minus 1; for example, level 10 is 251.
            ''' </summary>
            ctlReferLevel01
            ctlReferLevel02
            ctlReferLevel03
            ctlReferLevel04
            ctlReferLevel05
            ctlReferLevel06
            ctlReferLevel07
            ctlReferLevel08
            ctlReferLevel09
            ctlReferLevel10
            ctlReferLevel11
            ctlReferLevel12
            ctlReferLevel13
            ctlReferLevel14
            ctlReferLevel15
            ctlReferLevel16
            ctlReferLevel17
            ctlReferLevel18
            ctlReferLevel19
            ctlReferLevel20
            ctlRtiInfo
            ctlSavePowerKey
            ctlScanServiceEnable
            ctlScanServicePlaceName
            ctlScanServiceScannerInfo
            ctlScanServiceScannerName
            ctlScanServiceTimeOut
            ctlScanToUSB
            ctlSecondaryWinsServerIpAddress
            ctlSecurityLevel
            ctlSerialNumber
            ctlSiteInfo
            ctlSiteName
            ctlSleepMode
            ctlSmbSendingEnable
            ctlSmimeAutomaticObtain
            ctlSmimeChain
            ctlSmimeCheckCertificate
            ctlSmimeCondition
            ctlSmimeEnable
            ctlSmimeEncryption
            ctlSmimeExpirationDate
            ctlSmimeKeyDirections
            ctlSmimeLapseConfirmation
            ctlSmimePrintInfomation
            ctlSmimeSignature
            ctlSmimeUntrustedMail
            ctlSnmpContextName
            ctlSnmpDiscoveryUser
            ctlSnmpDiscoveryUserName
            ctlSnmpEnable
            ctlSnmpReadAuthPassword
            ctlSnmpReadCommunityName
            ctlSnmpReadPrivacyPassword
            ctlSnmpReadUserName
            ctlSnmpReadUserSecurityLevel
            ctlSnmpUdpPortNo
            ctlSnmpV1
            ctlSnmpV1V2
            ctlSnmpV3
            ctlSnmpWriteAuthPassword
            ctlSnmpWriteCommunityName
            ctlSnmpWriteCommunityPermission
            ctlSnmpWritePrivacyPassword
            ctlSnmpWriteUserName
            ctlSnmpWriteUserSecurityLevel
            ctlSoundEnable
            ctlSoundEnable2nd
            ctlSoundVolume
            ctlSubnetmask
            ctlSupplyInfo
            ctlTcpSocketAsciiMode
            ctlTcpSocketAsciiModePortNo
            ctlTcpSocketChain
            ctlTcpSocketCheckCertificate
            ctlTcpSocketCN
            ctlTcpSocketEnable
            ctlTcpSocketKeyDirections
            ctlTcpSocketLapseConfirmation
            ctlTcpSocketPortNo
            ctlTcpSocketSslPortNo
            ctlTcpSocketUserSslTsl
            ctlTempOverWrite
            ctlTtiInfo
            ctlTwainLockTime
            ctlUsbPrint
            ctlUsbToBox
            ctlUserAuthenticationSetting
            ctlV3AuthType
            ctlV3Encryption
            ctlWebDavChain
            ctlWebDavCharSet
            ctlWebDavCheckCertificate
            ctlWebDavChunkSend
            ctlWebDavCN
            ctlWebDavEnable
            ctlWebDavExpirationDate
            ctlWebDavHost
            ctlWebDavKeyDirections
            ctlWebDavLapseConfirmation
            ctlWebDavPassword
            ctlWebDavPort
            ctlWebDavSvrEnable
            ctlWebDavSvrPassword
            ctlWebDavSvrSSL
            ctlWebDavTimeout
            ctlWebDavUser
            ctlWebServiceChain
            ctlWebServiceCheckCertificate
            ctlWebServiceEnableSsl
            ctlWebServiceExpirationDate
            ctlWebServiceFriendlyName
            ctlWebServiceKeyDirections
            ctlWebServiceLapseConfirmation
            ctlWebServicePublicationService
            ctlWeeklyTimerEnable
            ctlWeeklyTimerFri
            ctlWeeklyTimerLunchTimeOff
            ctlWeeklyTimerMon
            ctlWeeklyTimerOverTime
            ctlWeeklyTimerOverTimePassword
            ctlWeeklyTimerSat
            ctlWeeklyTimerSun
            ctlWeeklyTimerThu
            ctlWeeklyTimerTue
            ctlWeeklyTimerWed
            ctlWinsAutoObtainSetting
            ctlWinsEnable
            ctlWinsNodeTypeSetting
            ctlWorkGroup
            ctlWorkingDaySettingDay
            ctlWorkingDaySettingEnable
            ctlWorkingDaySettingMonth
            ''' <summary>
            ''' Value 375, the highest in this enum. The four WorkingDaySetting members sort as Day,
            ''' Enable, Month, Year by name, not in date order.
            ''' </summary>
            ctlWorkingDaySettingYear
        End Enum

        ''' <summary>
        ''' プログラムキー（スキャン）詳細設定の設定項目
        ''' </summary>
        Public Enum TypeProgramKey
            ''' <summary>
            ''' This is a separate enum, also numbered from 0: ctlAutoColor is 0 and ctlZoom, the
            ''' last of 62 members, is 61. The same integer names different items here and in
            ''' TypeAdminSetting; for example, 0 is ctlAutoColor here but ctlAdminEmail there.
            ''' </summary>
            ctlAutoColor
            ctlBackDensity
            ctlBindDirection
            ctlBookCopy
            ctlBrightness
            ctlDensity
            ctlDividedReading
            ctlDuplexMode
            ctlErase
            ctlFileFormat
            ctlFillImage
            ctlHeaderFooter
            ctlNegPosReverse
            ctlNoImageAreaErase
            ctlOrientation
            ctlOriginalImage
            ''' <summary>
            ''' The overlay members come in three groups marked by the suffixes _D, _P and _S. The
            ''' alphabetical order puts each group's bare member first and keeps its detail members
            ''' together after it.
            ''' </summary>
            ctlOverLay_D
            ctlOverLay_D_AmountAdjustLR
            ctlOverLay_D_AmountAdjustTB
            ctlOverLay_D_Color
            ctlOverLay_D_DateFormat
            ctlOverLay_D_FontSize
            ctlOverLay_D_FontType
            ctlOverLay_D_PrintPage
            ctlOverLay_D_PrintPos
            ctlOverLay_D_SetAdjustLR
            ctlOverLay_D_SetAdjustTB
            ctlOverLay_D_TimeFormat
            ctlOverLay_P
            ctlOverLay_P_AmountAdjustLR
            ctlOverLay_P_AmountAdjustTB
            ctlOverLay_P_Color
            ctlOverLay_P_FontSize
            ctlOverLay_P_FontType
            ctlOverLay_P_PageKind
            ctlOverLay_P_PrintPos
            ctlOverLay_P_SetAdjustLR
            ctlOverLay_P_SetAdjustTB
            ctlOverLay_P_StartChapter
            ctlOverLay_P_StartPage
            ctlOverLay_S
            ctlOverLay_S_AmountAdjustLR
            ctlOverLay_S_AmountAdjustTB
            ctlOverLay_S_Color
            ctlOverLay_S_FontSize
            ctlOverLay_S_PrintPage
            ctlOverLay_S_PrintPos
            ctlOverLay_S_SetAdjustLR
            ctlOverLay_S_SetAdjustTB
            ctlOverLay_S_StampType
            ctlOverLay_S_StampTypeUser
            ctlOverLay_S_TypeSelect
            ctlPageCopy
            ctlResolution
            ctlSearchablepdf
            ctlSharpNess
            ctlSize
            ctlSpecial
            ctlStamp
            ctlStampComposit
            ctlThick
            ctlZoom
        End Enum

        ''' <summary>
        ''' 読み取り専用にするか
        ''' </summary>
        Public Enum IsReadOnly
            ''' <summary>
            ''' No is 0 and Yes is 1. Call sites pass a named choice, such as IsReadOnly.No for the
            ''' DNS server fields in CDnsSetting, and GetReadOnly turns it into a Boolean.
            ''' </summary>
            No
            Yes
        End Enum

        ''' <summary>
        ''' コントロールが無効でも一覧（スプレッド）に値を表示するか
        ''' </summary>
        Public Enum DoDispValueOnSpread
            ''' <summary>
            ''' Same No 0, Yes 1 shape. Every control set up in CDnsSetting passes Yes.
            ''' </summary>
            No
            Yes
        End Enum

        ''' <summary>
        ''' コントロールの有効・無効を切り替えるか
        ''' </summary>
        Public Enum DoControlEnable
            ''' <summary>
            ''' Same two-value shape, turned into a Boolean by GetDoControlEnable.
            ''' </summary>
            No
            Yes
        End Enum

        ''' <summary>
        ''' 入力コントロールの種類
        ''' </summary>
        Public Enum ControlType
            ''' <summary>
            ''' This enum has a single member, TextBox, with value 0. It is a distinct type from
            ''' PsaInputText.ControlType, whose Normal value CDnsSetting passes to the DNS server
            ''' fields, despite the shared name.
            ''' </summary>
            TextBox
        End Enum

        ''' <summary>
        ''' Compares for equality with Yes, so only Yes gives True. No and any undefined integer
        ''' cast into the enum, for example CType(2, IsReadOnly), give False.
        ''' </summary>
        Public Shared Function GetReadOnly(ByVal enmReadOnly As IsReadOnly) As Boolean
            Return enmReadOnly = IsReadOnly.Yes
        End Function

        ''' <summary>
        ''' Same rule as GetReadOnly: only DoDispValueOnSpread.Yes gives True, and anything else
        ''' gives False.
        ''' </summary>
        Public Shared Function GetDoDispValueOnSpread(ByVal enmDispSpread As DoDispValueOnSpread) As Boolean
            Return enmDispSpread = DoDispValueOnSpread.Yes
        End Function

        ''' <summary>
        ''' Same rule: only DoControlEnable.Yes gives True.
        ''' </summary>
        Public Shared Function GetDoControlEnable(ByVal enmDoEnableControl As DoControlEnable) As Boolean
            Return enmDoEnableControl = DoControlEnable.Yes
        End Function

    End Class

End Namespace
