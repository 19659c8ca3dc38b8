' Checks device TCP/IP configuration objects against the rules held in a CTcpipGeneral definition
' object, and records which fields fail. Some checks also parse IPv4 and IPv6 addresses by hand.
' The three Valids overloads cover the general settings, the IPv6 address block and the IPsec
' block. Each clears ErrorLists, runs every field through chkDefineItem, records each failure with
' setErrorItem (marking list entries through ErrorArrayPoint), and returns False if anything was
' recorded. The three Valid overloads check a single IKE, IPsec SA or PFS entry, stop at the first
' failure and report it only through Validater.ErrorItem_TCPIP_GENERAL_IPSEC. Address format
' checks go through chkIPFormat, which accepts a dotted IPv4 quad or expands an IPv6 address to
' eight four-digit groups before matching it.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Validater
Imports System.Text.RegularExpressions

Namespace Define.Valid.DeviceInfoDetail

    ''' <summary>
    ''' Every member is Shared, so the class works as a set of functions. Results travel through
    ''' shared error state (ErrorLists, ErrorArrayPoint, ErrorStatus, ErrorItem_TCPIP_GENERAL_IPSEC)
    ''' rather than through instances. A Valids call clears ErrorLists at its start, so entries from
    ''' one call must be read before the next call begins.
    ''' </summary>
    Public Class TcpipGeneral : Inherits Check.CommonCheck

#Region "個別チェック関数"

        ''' <summary>
        ''' TCP/IP [一般設定] チェック関数
        ''' </summary>
        ''' <param name="objCheckObject"></param>
        ''' <param name="objDefObject"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function Valids(ByVal objCheckObject As DataObjectV511s.Device.AdminSetting.Network.CTcpipGeneral, _
                ByVal objDefObject As Define.Objects.DeviceInfoDetail.CTcpipGeneral) As Boolean

            'エラーリストをクリア
            Validater.ErrorLists.Clear()

            'カウンタ宣言
            Dim cnt1 As Integer, cnt2 As Integer, cnt3 As Integer

            ' Checks run in a fixed order: top-level flags, then Address, then Dns. That order is
            ' the order in which entries reach ErrorLists. No check stops the method, so one call
            ' collects every failing field rather than only the first.
            With objCheckObject
                '該当項目チェック
                'Enable
                If chkDefineItem(.Enable, objDefObject.Enable) = False Then
                    ' Top-level fields are recorded without assigning ErrorArrayPoint; only
                    ' failures inside list loops give it a value.
                    setErrorItem(Constant.Fixed.TCPIP_GENERAL.Enable)
                End If
                'Ipv6Enable
                If chkDefineItem(.Ipv6Enable, objDefObject.Ipv6Enable) = False Then
                    setErrorItem(Constant.Fixed.TCPIP_GENERAL.Ipv6Enable)
                End If

                'Address
                With .Address
                    'Address_IpDefinitionMethod
                    If chkDefineItem(.IpDefinitionMethod, objDefObject.Address.IpDefinitionMethod) = False Then
                        setErrorItem(Constant.Fixed.TCPIP_GENERAL.Address_IpDefinitionMethod)
                    End If

                    'Address_AutoConfig
                    Dim num1 As Integer
                    ' A missing AutoConfigList is treated like an empty one: the literal "0" is
                    ' compared with ArraySize, which is the same string a zero-item list produces
                    ' through Count.ToString(). Either way the same size rule decides, and no
                    ' per-entry checks follow.
                    If .AutoConfigList Is Nothing Then
                        If chkDefineItem("0", objDefObject.Address.AutoConfigList.ArraySize) = False Then
                            setErrorItem(Constant.Fixed.TCPIP_GENERAL.Address_AutoConfigList_ArraySize)
                        End If
                    Else
                        num1 = .AutoConfigList.Count
                        ' The count goes in as text, so three entries are compared as "3". Entries
                        ' are inspected only when the size check passes. A list of the wrong size
                        ' records only its ArraySize error and none of its entries' errors.
                        If chkDefineItem(num1.ToString(), objDefObject.Address.AutoConfigList.ArraySize) = False Then
                            setErrorItem(Constant.Fixed.TCPIP_GENERAL.Address_AutoConfigList_ArraySize)
                        Else
                            ' The walk is zero-based, and cnt1 doubles as the position reported in
                            ' ErrorArrayPoint, so the first entry is reported as 0. If the size
                            ' check passed with zero items, the loop body never runs.
                            For cnt1 = 0 To .AutoConfigList.Count - 1
                                Dim objAutoConfigPoint As DataObjectV511s.Device.AdminSetting.Network.Parameter.CAutoConfig
                                objAutoConfigPoint = .AutoConfigList.Item(cnt1)
                                'Address_AutoConfig_Index
                                If chkDefineItem(objAutoConfigPoint.Index, objDefObject.Address.AutoConfigList.AutoConfig.Index) = False Then
                                    ' The entry's index is stored right before setErrorItem. An
                                    ' entry that fails both Index and Enable is recorded twice,
                                    ' with the same index each time.
                                    ErrorArrayPoint = cnt1
                                    setErrorItem(Constant.Fixed.TCPIP_GENERAL.Address_AutoConfigList_AutoConfig_Index)
                                End If
                                'Address_AutoConfig_Enable
                                If chkDefineItem(objAutoConfigPoint.Enable, objDefObject.Address.AutoConfigList.AutoConfig.Enable) = False Then
                                    ErrorArrayPoint = cnt1
                                    setErrorItem(Constant.Fixed.TCPIP_GENERAL.Address_AutoConfigList_AutoConfig_Enable)
                                End If
                                ' In VB, a local declared inside a loop body without an
                                ' initializer keeps its value between iterations, so the reference
                                ' is cleared here. The next iteration assigns it from Item before
                                ' reading it.
                                objAutoConfigPoint = Nothing
                            Next
                        End If
                    End If

                    'Address_IpAddress
                    If chkDefineItem(.IpAddress, objDefObject.Address.IpAddress) = False Then
                        ' IpAddress, Subnetmask and Gateway are judged only by chkDefineItem.
                        ' Unlike the DNS server addresses below, they get no chkIPFormat or
                        ' character-set check.
                        setErrorItem(Constant.Fixed.TCPIP_GENERAL.Address_IpAddress)
                    End If
                    'Address_Subnetmask
                    If chkDefineItem(.Subnetmask, objDefObject.Address.Subnetmask) = False Then
                        setErrorItem(Constant.Fixed.TCPIP_GENERAL.Address_Subnetmask)
                    End If
                    'Address_Gateway
                    If chkDefineItem(.Gateway, objDefObject.Address.Gateway) = False Then
                        setErrorItem(Constant.Fixed.TCPIP_GENERAL.Address_Gateway)
                    End If
                End With

                'Dns
                With .Dns
                    'Dns_HostName
                    If chkDefineItem(.HostName, objDefObject.Dns.HostName) = False Then
                        setErrorItem(Constant.Fixed.TCPIP_GENERAL.Dns_HostName)
                    End If
                    'Dns_DomainName
                    If chkDefineItem(.DomainName, objDefObject.Dns.DomainName) = False Then
                        setErrorItem(Constant.Fixed.TCPIP_GENERAL.Dns_DomainName)
                    End If
                    'Dns_DnsDomainAutoObtain
                    If chkDefineItem(.DnsDomainAutoObtain, objDefObject.Dns.DnsDomainAutoObtain) = False Then
                        setErrorItem(Constant.Fixed.TCPIP_GENERAL.Dns_DnsDomainAutoObtain)
                    End If
                    'Dns_DnsServerAutoObtain
                    If chkDefineItem(.DnsServerAutoObtain, objDefObject.Dns.DnsServerAutoObtain) = False Then
                        setErrorItem(Constant.Fixed.TCPIP_GENERAL.Dns_DnsServerAutoObtain)
                    End If
                    'Dns_DynamicDnsSetting
                    If chkDefineItem(.DynamicDnsSetting, objDefObject.Dns.DynamicDnsSetting) = False Then
                        setErrorItem(Constant.Fixed.TCPIP_GENERAL.Dns_DynamicDnsSetting)
                    End If

                    'Dns_DnsSearchDomainList
                    Dim searchDomainCnt As Integer
                    ' Same handling as AutoConfigList: a Nothing list is measured as "0", and
                    ' entries are checked only after the size passes.
                    If .DnsSearchDomainList Is Nothing Then
                        If chkDefineItem("0", objDefObject.Dns.DnsSearchDomainList.ArraySize) = False Then
                            setErrorItem(Constant.Fixed.TCPIP_GENERAL.Dns_DnsSearchDomainList_ArraySize)
                        End If
                    Else
                        ' searchDomainCnt supplies the count text for the size comparison, and it
                        ' is reused for the server list below. Each use assigns it first, so no
                        ' value carries over between the two lists.
                        searchDomainCnt = .DnsSearchDomainList.Count
                        If chkDefineItem(searchDomainCnt.ToString(), objDefObject.Dns.DnsSearchDomainList.ArraySize) = False Then
                            setErrorItem(Constant.Fixed.TCPIP_GENERAL.Dns_DnsSearchDomainList_ArraySize)
                        Else
                            ' Each search-domain entry gets a single DomainName check, and its
                            ' loop index is reported through ErrorArrayPoint.
                            For cnt2 = 0 To .DnsSearchDomainList.Count - 1
                                Dim objDnsSearchDomainPoint As DataObjectV511s.Device.AdminSetting.Network.Parameter.CDnsSearchDomain
                                objDnsSearchDomainPoint = .DnsSearchDomainList.Item(cnt2)
                                'Dns_DnsSearchDomainList_DomainName
                                If chkDefineItem(objDnsSearchDomainPoint.DomainName, objDefObject.Dns.DnsSearchDomainList.DnsSearchDomain.DomainName) = False Then
                                    ErrorArrayPoint = cnt2
                                    setErrorItem(Constant.Fixed.TCPIP_GENERAL.Dns_DnsSearchDomainList_DnsSearchDomain_DomainName)
                                End If
                                objDnsSearchDomainPoint = Nothing
                            Next
                        End If
                    End If

                    'Dns_DnsServerList
                    If .DNSServerList Is Nothing Then
                        ' A Nothing server list is compared as "0", just like the other lists in
                        ' this method.
                        If chkDefineItem("0", objDefObject.Dns.ServerList.ArraySize) = False Then
                            setErrorItem(Constant.Fixed.TCPIP_GENERAL.Dns_ServerList_ArraySize)
                        End If
                    Else
                        searchDomainCnt = .DNSServerList.Count
                        If chkDefineItem(searchDomainCnt.ToString(), objDefObject.Dns.ServerList.ArraySize) = False Then
                            setErrorItem(Constant.Fixed.TCPIP_GENERAL.Dns_ServerList_ArraySize)
                        Else
                            ' Each server entry can record a Priority error and up to two
                            ' IpAddress errors, the second coming from the character-set check
                            ' that follows.
                            For cnt3 = 0 To .DNSServerList.Count - 1
                                Dim objDnsServerListPoint As DataObjectV511s.Device.AdminSetting.Network.Parameter.CDnsServer
                                objDnsServerListPoint = .DNSServerList.Item(cnt3)
                                'Dns_DnsServerList_Priority
                                If chkDefineItem(objDnsServerListPoint.Priority, objDefObject.Dns.ServerList.Server.Priority) = False Then
                                    ErrorArrayPoint = cnt3
                                    setErrorItem(Constant.Fixed.TCPIP_GENERAL.Dns_ServerList_Server_Priority)
                                End If
                                'Dns_DnsServerList_IpAddress
                                If chkDefineItem(objDnsServerListPoint.IpAddress, objDefObject.Dns.ServerList.Server.IpAddress) = False Then
                                    ' When the definition check fails, the format check is
                                    ' skipped. A single address therefore never records both of
                                    ' these two errors, though it can still add the character-set
                                    ' error below.
                                    ErrorArrayPoint = cnt3
                                    setErrorItem(Constant.Fixed.TCPIP_GENERAL.Dns_ServerList_Server_IpAddress)
                                Else
                                    ' chkIPFormat accepts an empty value, a dotted IPv4 quad, or a
                                    ' valid IPv6 form. For example, "fe80::1" passes, while
                                    ' "1.2.3" and "x" fail.
                                    If chkIPFormat(objDnsServerListPoint.IpAddress) = False Then
                                        ' ErrorStatus is assigned FormatPattern before
                                        ' setErrorItem only in format branches. The plain
                                        ' definition failure above does not assign it.
                                        ErrorStatus = Constant.Fixed.ERR_STATUS.FormatPattern
                                        ErrorArrayPoint = cnt3
                                        setErrorItem(Constant.Fixed.TCPIP_GENERAL.Dns_ServerList_Server_IpAddress)
                                    End If
                                End If

                                '0-9.a-f A-F 　のみで構成されていない場合
                                If chkPattern(objDnsServerListPoint.IpAddress, "[0-9.:a-zA-Z]+[0-9.:a-zA-Z]*") = False Then
                                    ErrorArrayPoint = cnt3
                                    ErrorStatus = Constant.Fixed.ERR_STATUS.FormatPattern
                                    setErrorItem(Constant.Fixed.TCPIP_GENERAL.Dns_ServerList_Server_IpAddress)
                                End If

                                objDnsServerListPoint = Nothing
                            Next
                        End If
                    End If
                End With

                'Ipsec
                With .Ipsec
                    'Ipsecに関しては一般的要素のチェックは行わない

                    '要素毎にチェックを行う
                End With

            End With

            'チェックエラーがある場合、処理を途中で中断
            If ErrorLists.Count > 0 Then
                ' The Boolean carries no detail; the failing fields exist only as entries recorded
                ' by setErrorItem. The With .Ipsec block above performs no checks; IPsec fields
                ' are checked only by the CIpsec overload.
                Return False
            End If

            Return True

        End Function

        ''' <summary>
        ''' Checks the IPv6 address block against objDefObject.Ipv6Address and records failures
        ''' under TCPIP_GENERAL_IPV6 items. The addresses get only definition checks here;
        ''' chkIPFormat is not applied. All five checks run, so several failures can be recorded in
        ''' one call.
        ''' </summary>
        Public Shared Function Valids(ByVal objCheckObject As DataObjectV511s.Device.AdminSetting.Network.Parameter.CIpv6Address, _
                   ByVal objDefObject As Define.Objects.DeviceInfoDetail.CTcpipGeneral) As Boolean
            'エラーリストをクリア
            Validater.ErrorLists.Clear()
            With objCheckObject
                'IPv6DeviceInfo_AutoInfo
                If chkDefineItem(.AutoInfo, objDefObject.Ipv6Address.AutoInfo) = False Then
                    ' No list is involved, so none of the failures in this overload assigns
                    ' ErrorArrayPoint.
                    setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPV6.TcpipIpv6Address_Auto)
                End If
                'IPv6DeviceInfo_GlobalAddress
                If chkDefineItem(.GlobalAddress, objDefObject.Ipv6Address.GlobalAddress) = False Then
                    setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPV6.TcpipIpv6Address_GlobalAddress)
                End If
                'IPv6DeviceInfo_PrefixLength
                If chkDefineItem(.PrefixLength, objDefObject.Ipv6Address.PrefixLength) = False Then
                    setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPV6.TcpipIpv6Address_PrefixLength)
                End If
                'IPv6DeviceInfo_LinkLocalAddress
                If chkDefineItem(.LinkLocalAddress, objDefObject.Ipv6Address.LinkLocalAddress) = False Then
                    setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPV6.TcpipIpv6Address_LinkLocalAddress)
                End If
                'IPv6DeviceInfo_IPv6_GatewayAddress
                If chkDefineItem(.GatewayAddress, objDefObject.Ipv6Address.GatewayAddress) = False Then
                    setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPV6.TcpipIpv6Address_GatewayAddress)
                End If
            End With


            'チェックエラーがある場合、処理を途中で中断
            If ErrorLists.Count > 0 Then
                ' Returns False if any of the five checks recorded an entry after the clear at the
                ' start.
                Return False
            End If

            Return True

        End Function
        ''' <summary>
        ''' TCP/IP [IPsec] チェック関数
        ''' </summary>
        ''' <param name="objCheckObject"></param>
        ''' <param name="objDefObject"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function Valids(ByVal objCheckObject As DataObjectV511s.Device.AdminSetting.Network.Parameter.CIpsec, _
            ByVal objDefObject As Define.Objects.DeviceInfoDetail.CTcpipGeneral) As Boolean
            'エラーリストをクリア
            Validater.ErrorLists.Clear()

            'カウンタ定義
            Dim cnt1 As Integer, cnt2 As Integer, cnt3 As Integer

            ' Checks the IPsec block in order: Enable, Ike, IpsecSa, then
            ' CorrespondencePartAddress. Each of the three lists follows the general overload's
            ' pattern: a Nothing list is compared as "0", and entries are checked only when the
            ' size passes. The per-entry rules match the single-entry Valid overloads, but here
            ' every failure is collected.
            With objCheckObject


                'Ipsec_Enable
                If chkDefineItem(.Enable, objDefObject.Ipsec.Enable) = False Then
                    setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_Enable)
                End If

                'Ipsec_Ike
                With .Ike
                    'Ipsec_Ike_EffectiveTime
                    If chkDefineItem(.EffectiveTime, objDefObject.Ipsec.Ike.EffectiveTime) = False Then
                        setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_Ike_EffectiveTime)
                    End If

                    'Ipsec_Ike_DiffieHellmanGroup
                    If chkDefineItem(.DiffieHellmanGroup, objDefObject.Ipsec.Ike.DiffieHellmanGroup) = False Then
                        setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_Ike_DiffieHellmanGroup)
                    End If

                    'Ipsec_Ike_IkeInfoList
                    If .IkeInfoList Is Nothing Then
                        ' A missing IkeInfoList is measured as "0" against the definition's
                        ' ArraySize.
                        If chkDefineItem("0", objDefObject.Ipsec.Ike.IkeInfoList.ArraySize) = False Then
                            setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_Ike_IkeInfoList_ArraySize)
                        End If
                    Else
                        Dim IkeInfoListCnt As Integer = .IkeInfoList.Count
                        ' IKE entries are examined only when this size comparison passes; a wrong
                        ' size records just the ArraySize item.
                        If chkDefineItem(IkeInfoListCnt.ToString(), objDefObject.Ipsec.Ike.IkeInfoList.ArraySize) = False Then
                            setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_Ike_IkeInfoList_ArraySize)
                        Else
                            ' Each IKE entry gets four checks. A failing entry reports its
                            ' zero-based position through ErrorArrayPoint, once per failing field.
                            For cnt1 = 0 To .IkeInfoList.Count - 1
                                Dim objIpsecIkeInfoPoint As DataObjectV511s.Device.AdminSetting.Network.Parameter.CIkeInfo
                                objIpsecIkeInfoPoint = .IkeInfoList.Item(cnt1)
                                'Ipsec_Ike_IkeInfoList_Index
                                If chkDefineItem(objIpsecIkeInfoPoint.Index, objDefObject.Ipsec.Ike.IkeInfoList.IkeInfo.Index) = False Then
                                    ErrorArrayPoint = cnt1
                                    setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_Ike_IkeInfoList_IkeInfo_Index)
                                End If
                                'Ipsec_Ike_IkeInfoList_Entry
                                If chkDefineItem(objIpsecIkeInfoPoint.Entry, objDefObject.Ipsec.Ike.IkeInfoList.IkeInfo.Entry) = False Then
                                    ErrorArrayPoint = cnt1
                                    setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_Ike_IkeInfoList_IkeInfo_Entry)
                                End If
                                'Ipsec_Ike_IkeInfoList_EncryptionAlgorithm
                                If chkDefineItem(objIpsecIkeInfoPoint.EncryptionAlgorithm, objDefObject.Ipsec.Ike.IkeInfoList.IkeInfo.EncryptionAlgorithm) = False Then
                                    ErrorArrayPoint = cnt1
                                    setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_Ike_IkeInfoList_IkeInfo_EncryptionAlgorithm)
                                End If
                                'Ipsec_Ike_IkeInfoList_AuthenticationAlgorithm
                                If chkDefineItem(objIpsecIkeInfoPoint.AuthenticationAlgorithm, objDefObject.Ipsec.Ike.IkeInfoList.IkeInfo.AuthenticationAlgorithm) = False Then
                                    ErrorArrayPoint = cnt1
                                    setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_Ike_IkeInfoList_IkeInfo_AuthenticationAlgorithm)
                                End If
                                objIpsecIkeInfoPoint = Nothing
                            Next
                        End If
                    End If
                End With

                'Ipsec_IpsecSa
                With .IpsecSa
                    'Ipsec_IpsecSa_IpsecSaInfoList
                    If .IpsecSaInfoList Is Nothing Then
                        ' A missing SA list is compared as "0", the same text an empty list would
                        ' produce.
                        If chkDefineItem("0", objDefObject.Ipsec.IpsecSa.IpsecSaInfoList.ArraySize) = False Then
                            setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_IpsecSa_IpsecSaInfoList_ArraySize)
                        End If
                    Else
                        Dim IpsecSaInfoListCnt As Integer = .IpsecSaInfoList.Count
                        ' SA entries are examined only after the count text matches the
                        ' definition's ArraySize.
                        If chkDefineItem(IpsecSaInfoListCnt.ToString(), objDefObject.Ipsec.IpsecSa.IpsecSaInfoList.ArraySize) = False Then
                            setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_IpsecSa_IpsecSaInfoList_ArraySize)
                        Else
                            ' Each SA entry gets six checks, each tagged with cnt2 when it fails.
                            For cnt2 = 0 To .IpsecSaInfoList.Count - 1
                                Dim objIpsecSAInfoPoint As DataObjectV511s.Device.AdminSetting.Network.Parameter.CIpsecSaInfo
                                objIpsecSAInfoPoint = .IpsecSaInfoList.Item(cnt2)
                                'Ipsec_IpsecSa_IpsecSaInfoList_Index
                                If chkDefineItem(objIpsecSAInfoPoint.Index, objDefObject.Ipsec.IpsecSa.IpsecSaInfoList.IpsecSaInfo.Index) = False Then
                                    ErrorArrayPoint = cnt2
                                    setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_IpsecSa_IpsecSaInfoList_IpsecSaInfo_Index)
                                End If
                                'Ipsec_IpsecSa_IpsecSaInfoList_Entry
                                If chkDefineItem(objIpsecSAInfoPoint.Entry, objDefObject.Ipsec.IpsecSa.IpsecSaInfoList.IpsecSaInfo.Entry) = False Then
                                    ErrorArrayPoint = cnt2
                                    setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_IpsecSa_IpsecSaInfoList_IpsecSaInfo_Entry)
                                End If
                                'Ipsec_IpsecSa_IpsecSaInfoList_SecurityProtocol
                                If chkDefineItem(objIpsecSAInfoPoint.SecurityProtocol, objDefObject.Ipsec.IpsecSa.IpsecSaInfoList.IpsecSaInfo.SecurityProtocol) = False Then
                                    ErrorArrayPoint = cnt2
                                    setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_IpsecSa_IpsecSaInfoList_IpsecSaInfo_SecurityProtocol)
                                End If
                                'Ipsec_IpsecSa_IpsecSaInfoList_EspEncryptionAlgorithm
                                If chkDefineItem(objIpsecSAInfoPoint.EspEncryptionAlgorithm, objDefObject.Ipsec.IpsecSa.IpsecSaInfoList.IpsecSaInfo.EspEncryptionAlgorithm) = False Then
                                    ErrorArrayPoint = cnt2
                                    setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_IpsecSa_IpsecSaInfoList_IpsecSaInfo_EspEncryptionAlgorithm)
                                End If
                                'Ipsec_IpsecSa_IpsecSaInfoList_EspAuthAlgorithm
                                If chkDefineItem(objIpsecSAInfoPoint.EspAuthAlgorithm, objDefObject.Ipsec.IpsecSa.IpsecSaInfoList.IpsecSaInfo.EspAuthAlgorithm) = False Then
                                    ErrorArrayPoint = cnt2
                                    setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_IpsecSa_IpsecSaInfoList_IpsecSaInfo_EspAuthAlgorithm)
                                End If
                                'Ipsec_IpsecSa_IpsecSaInfoList_AhAuthAlgorithm
                                If chkDefineItem(objIpsecSAInfoPoint.AhAuthAlgorithm, objDefObject.Ipsec.IpsecSa.IpsecSaInfoList.IpsecSaInfo.AhAuthAlgorithm) = False Then
                                    ErrorArrayPoint = cnt2
                                    setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_IpsecSa_IpsecSaInfoList_IpsecSaInfo_AhAuthAlgorithm)
                                End If
                                objIpsecSAInfoPoint = Nothing
                            Next
                        End If
                    End If
                    'Ipsec_IpsecSa_ScrapTime
                    If chkDefineItem(.ScrapTime, objDefObject.Ipsec.IpsecSa.ScrapTime) = False Then
                        ' ScrapTime is checked after the SA list, whatever the list's result, so a
                        ' size error there does not hide a ScrapTime error.
                        setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_IpsecSa_ScrapTime)
                    End If
                End With

                'Ipsec_CorrespondencePartAddress
                With .CorrespondencePartAddress
                    'Ipsec_CorrespondencePartAddress_PfsInfoList
                    If .PfsInfoList Is Nothing Then
                        ' A missing PfsInfoList is treated as size "0".
                        If chkDefineItem("0", objDefObject.Ipsec.CorrespondencePartAddress.PfsInfoList.ArraySize) = False Then
                            setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_CorrespondencePartAddress_PfsInfoList_ArraySize)
                        End If
                    Else
                        Dim PfsInfoListCnt As Integer = .PfsInfoList.Count
                        ' PFS entries are checked only when the count matches ArraySize.
                        If chkDefineItem(PfsInfoListCnt.ToString(), objDefObject.Ipsec.CorrespondencePartAddress.PfsInfoList.ArraySize) = False Then
                            setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_CorrespondencePartAddress_PfsInfoList_ArraySize)
                        Else
                            ' Each PFS entry gets five checks, with cnt3 reported as the failing
                            ' position.
                            For cnt3 = 0 To .PfsInfoList.Count - 1
                                Dim objIpsecPfsInfoPoint As DataObjectV511s.Device.AdminSetting.Network.Parameter.CPfsInfo
                                objIpsecPfsInfoPoint = .PfsInfoList.Item(cnt3)
                                'Ipsec_CorrespondencePartAddress_PfsInfoList_Entry
                                If chkDefineItem(objIpsecPfsInfoPoint.Entry, objDefObject.Ipsec.CorrespondencePartAddress.PfsInfoList.PfsInfo.Entry) = False Then
                                    ErrorArrayPoint = cnt3
                                    setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_Entry)
                                End If
                                'Ipsec_CorrespondencePartAddress_PfsInfoList_PerfectForwardSecrecy
                                If chkDefineItem(objIpsecPfsInfoPoint.PerfectForwardSecrecy, objDefObject.Ipsec.CorrespondencePartAddress.PfsInfoList.PfsInfo.PerfectForwardSecrecy) = False Then
                                    ErrorArrayPoint = cnt3
                                    setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_PerfectForwardSecrecy)
                                End If
                                'Ipsec_CorrespondencePartAddress_PfsInfoList_Address
                                If chkDefineItem(objIpsecPfsInfoPoint.Address, objDefObject.Ipsec.CorrespondencePartAddress.PfsInfoList.PfsInfo.Address) = False Then
                                    ErrorArrayPoint = cnt3
                                    ' The Address here gets only the definition check. The
                                    ' chkIPFormat step is applied to a PFS Address only in the
                                    ' single-entry Valid(CPfsInfo) overload.
                                    setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_Address)
                                End If
                                'Ipsec_CorrespondencePartAddress_PfsInfoList_PreSharedKey
                                If chkDefineItem(objIpsecPfsInfoPoint.PreSharedKey, objDefObject.Ipsec.CorrespondencePartAddress.PfsInfoList.PfsInfo.PreSharedKey) = False Then
                                    ErrorArrayPoint = cnt3
                                    setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_PreSharedKey)
                                End If
                                'Ipsec_CorrespondencePartAddress_PfsInfoList_CapsuleMode
                                If chkDefineItem(objIpsecPfsInfoPoint.CapsuleMode, objDefObject.Ipsec.CorrespondencePartAddress.PfsInfoList.PfsInfo.CapsuleMode) = False Then
                                    ErrorArrayPoint = cnt3
                                    setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_CapsuleMode)
                                End If

                                objIpsecPfsInfoPoint = Nothing
                            Next
                        End If
                    End If
                End With

            End With

            'チェックエラーがある場合、処理を途中で中断
            If ErrorLists.Count > 0 Then
                ' The IPsec result, like the other Valids overloads, depends only on whether
                ' ErrorLists is non-empty.
                Return False
            End If

            Return True

        End Function

        ''' <summary>
        ''' TCP/IP [IPsec] 要素チェック関数 IKE情報
        ''' </summary>
        ''' <param name="objCheckObject"></param>
        ''' <param name="objDefObject"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function Valid(ByVal objCheckObject As DataObjectV511s.Device.AdminSetting.Network.Parameter.CIkeInfo, _
                                   ByVal objDefObject As Define.Objects.DeviceInfoDetail.CTcpipGeneral) As Boolean

            ' Checks one IKE entry with the same four rules as the loop in the CIpsec overload,
            ' but returns at the first failure. Only the earliest failing field, in the order
            ' Index, Entry, EncryptionAlgorithm, AuthenticationAlgorithm, is reported in
            ' ErrorItem_TCPIP_GENERAL_IPSEC. ErrorLists is neither cleared nor added to, and
            ' ErrorArrayPoint is not set, since there is no list position.
            With objCheckObject
                'Ipsec_Ike_IkeInfoList_Index
                If chkDefineItem(.Index, objDefObject.Ipsec.Ike.IkeInfoList.IkeInfo.Index) = False Then
                    ' This single field is the only report of the failure; a later failing field
                    ' in the same entry is never checked.
                    Validater.ErrorItem_TCPIP_GENERAL_IPSEC = Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_Ike_IkeInfoList_IkeInfo_Index
                    Return False
                End If
                'Ipsec_Ike_IkeInfoList_Entry
                If chkDefineItem(.Entry, objDefObject.Ipsec.Ike.IkeInfoList.IkeInfo.Entry) = False Then
                    Validater.ErrorItem_TCPIP_GENERAL_IPSEC = Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_Ike_IkeInfoList_IkeInfo_Entry
                    Return False
                End If
                'Ipsec_Ike_IkeInfoList_EncryptionAlgorithm
                If chkDefineItem(.EncryptionAlgorithm, objDefObject.Ipsec.Ike.IkeInfoList.IkeInfo.EncryptionAlgorithm) = False Then
                    Validater.ErrorItem_TCPIP_GENERAL_IPSEC = Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_Ike_IkeInfoList_IkeInfo_EncryptionAlgorithm
                    Return False
                End If
                'Ipsec_Ike_IkeInfoList_AuthenticationAlgorithm
                If chkDefineItem(.AuthenticationAlgorithm, objDefObject.Ipsec.Ike.IkeInfoList.IkeInfo.AuthenticationAlgorithm) = False Then
                    Validater.ErrorItem_TCPIP_GENERAL_IPSEC = Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_Ike_IkeInfoList_IkeInfo_AuthenticationAlgorithm
                    Return False
                End If
            End With

            ' ErrorItem_TCPIP_GENERAL_IPSEC is not reset on success, so its value means something
            ' only after a False result.
            Return True

        End Function

        ''' <summary>
        ''' TCP/IP [IPsec] 要素チェック関数 IPsec/SA設定情報
        ''' </summary>
        ''' <param name="objCheckObject"></param>
        ''' <param name="objDefObject"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function Valid(ByVal objCheckObject As DataObjectV511s.Device.AdminSetting.Network.Parameter.CIpsecSaInfo, _
                                   ByVal objDefObject As Define.Objects.DeviceInfoDetail.CTcpipGeneral) As Boolean

            ' Checks one SA entry, stopping at the first failure, in the order Index, Entry,
            ' SecurityProtocol, EspEncryptionAlgorithm, EspAuthAlgorithm, AhAuthAlgorithm. If an
            ' entry fails both Entry and AhAuthAlgorithm, only Entry is reported.
            With objCheckObject
                'Ipsec_IpsecSa_IpsecSaInfoList_Index
                If chkDefineItem(.Index, objDefObject.Ipsec.IpsecSa.IpsecSaInfoList.IpsecSaInfo.Index) = False Then
                    Validater.ErrorItem_TCPIP_GENERAL_IPSEC = Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_IpsecSa_IpsecSaInfoList_IpsecSaInfo_Index
                    Return False
                End If
                'Ipsec_IpsecSa_IpsecSaInfoList_Entry
                If chkDefineItem(.Entry, objDefObject.Ipsec.IpsecSa.IpsecSaInfoList.IpsecSaInfo.Entry) = False Then
                    Validater.ErrorItem_TCPIP_GENERAL_IPSEC = Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_IpsecSa_IpsecSaInfoList_IpsecSaInfo_Entry
                    Return False
                End If
                'Ipsec_IpsecSa_IpsecSaInfoList_SecurityProtocol
                If chkDefineItem(.SecurityProtocol, objDefObject.Ipsec.IpsecSa.IpsecSaInfoList.IpsecSaInfo.SecurityProtocol) = False Then
                    Validater.ErrorItem_TCPIP_GENERAL_IPSEC = Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_IpsecSa_IpsecSaInfoList_IpsecSaInfo_SecurityProtocol
                    Return False
                End If
                'Ipsec_IpsecSa_IpsecSaInfoList_EspEncryptionAlgorithm
                If chkDefineItem(.EspEncryptionAlgorithm, objDefObject.Ipsec.IpsecSa.IpsecSaInfoList.IpsecSaInfo.EspEncryptionAlgorithm) = False Then
                    Validater.ErrorItem_TCPIP_GENERAL_IPSEC = Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_IpsecSa_IpsecSaInfoList_IpsecSaInfo_EspEncryptionAlgorithm
                    Return False
                End If
                'Ipsec_IpsecSa_IpsecSaInfoList_EspAuthAlgorithm
                If chkDefineItem(.EspAuthAlgorithm, objDefObject.Ipsec.IpsecSa.IpsecSaInfoList.IpsecSaInfo.EspAuthAlgorithm) = False Then
                    Validater.ErrorItem_TCPIP_GENERAL_IPSEC = Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_IpsecSa_IpsecSaInfoList_IpsecSaInfo_EspAuthAlgorithm
                    Return False
                End If
                'Ipsec_IpsecSa_IpsecSaInfoList_AhAuthAlgorithm
                If chkDefineItem(.AhAuthAlgorithm, objDefObject.Ipsec.IpsecSa.IpsecSaInfoList.IpsecSaInfo.AhAuthAlgorithm) = False Then
                    Validater.ErrorItem_TCPIP_GENERAL_IPSEC = Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_IpsecSa_IpsecSaInfoList_IpsecSaInfo_AhAuthAlgorithm
                    Return False
                End If
            End With

            ' As with the IKE entry, success leaves ErrorItem_TCPIP_GENERAL_IPSEC untouched.
            Return True

        End Function

        ''' <summary>
        ''' TCP/IP [IPsec] 要素チェック関数 PFS情報
        ''' </summary>
        ''' <param name="objCheckObject"></param>
        ''' <param name="objDefObject"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function Valid(ByVal objCheckObject As DataObjectV511s.Device.AdminSetting.Network.Parameter.CPfsInfo, _
                                    ByVal objDefObject As Define.Objects.DeviceInfoDetail.CTcpipGeneral) As Boolean

            ' Checks one PFS entry, stopping at the first failure. Address gets two steps: the
            ' definition check, then chkIPFormat. Only the format step assigns
            ' Validater.ErrorStatus, which lets the two failures on the same item be told apart in
            ' the shared state.
            With objCheckObject
                'Ipsec_CorrespondencePartAddress_PfsInfoList_Entry
                If chkDefineItem(.Entry, objDefObject.Ipsec.CorrespondencePartAddress.PfsInfoList.PfsInfo.Entry) = False Then
                    Validater.ErrorItem_TCPIP_GENERAL_IPSEC = Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_Entry
                    Return False
                End If
                'Ipsec_CorrespondencePartAddress_PfsInfoList_PerfectForwardSecrecy
                If chkDefineItem(.PerfectForwardSecrecy, objDefObject.Ipsec.CorrespondencePartAddress.PfsInfoList.PfsInfo.PerfectForwardSecrecy) = False Then
                    Validater.ErrorItem_TCPIP_GENERAL_IPSEC = Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_PerfectForwardSecrecy
                    Return False
                End If
                'Ipsec_CorrespondencePartAddress_PfsInfoList_Address
                If chkDefineItem(.Address, objDefObject.Ipsec.CorrespondencePartAddress.PfsInfoList.PfsInfo.Address) = False Then
                    Validater.ErrorItem_TCPIP_GENERAL_IPSEC = Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_Address
                    Return False
                End If
                If chkIPFormat(.Address) = False Then
                    Validater.ErrorStatus = Constant.Fixed.ERR_STATUS.FormatPattern
                    Validater.ErrorItem_TCPIP_GENERAL_IPSEC = Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_Address
                    Return False
                End If
                'Ipsec_CorrespondencePartAddress_PfsInfoList_PreSharedKey
                If chkDefineItem(.PreSharedKey, objDefObject.Ipsec.CorrespondencePartAddress.PfsInfoList.PfsInfo.PreSharedKey) = False Then
                    Validater.ErrorItem_TCPIP_GENERAL_IPSEC = Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_PreSharedKey
                    Return False
                End If
                'Ipsec_CorrespondencePartAddress_PfsInfoList_CapsuleMode
                If chkDefineItem(.CapsuleMode, objDefObject.Ipsec.CorrespondencePartAddress.PfsInfoList.PfsInfo.CapsuleMode) = False Then
                    Validater.ErrorItem_TCPIP_GENERAL_IPSEC = Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_CapsuleMode
                    Return False
                End If

            End With

            ' Reached only when all five checks pass, with the shared error fields left as they
            ' were.
            Return True

        End Function

        ''' <summary>
        ''' IPアドレス書式チェック 
        ''' </summary>
        ''' <param name="strIpadress"></param>
        ''' <returns></returns>
        ''' <remarks>値が空の場合は正常とみなす</remarks>
        Private Shared Function chkIPFormat(ByVal strIpadress As String) As Boolean
            ' Every rejection inside the Try is signalled by throwing, and the Catch turns it into
            ' False. Exceptions from the helpers, and a NullReferenceException from .Length on
            ' Nothing, therefore all end as False instead of escaping.
            Try
                '入力がない場合は正常扱い
                If strIpadress.Length < 1 Then
                    ' An empty string counts as acceptable here, so empty and missing values must
                    ' be caught by other checks.
                    Return True
                End If
                'ゴミとおぼしき１文字が入っている場合は不正な形式としてエラーに
                If strIpadress.Length = 1 Then
                    ' Any one-character value is rejected before the IPv4 test.
                    Return False
                End If

                ' IPv4アドレスが設定された場合、それで終了
                If checkIPv4(strIpadress) Then
                    ' A valid dotted quad is accepted at once and never reaches IPv6 parsing. Text
                    ' containing dots that fails here will also fail the hex-group match later.
                    Return True
                End If

                'ハイフンが含まれているとダメ
                If strIpadress.IndexOf("-") > -1 Then
                    ' The hyphen is used below as the marker for "::", so input that already
                    ' contains one must be rejected before the replacement. Otherwise "1-2" would
                    ' parse like "1::2".
                    Throw New Exception("Is NOT IPv6 Address!!!")
                End If

                ' This replacement only probes for a run of three colons. For example, "1:::2"
                ' becomes "1-2" and is rejected, and dummy is not used afterwards.
                Dim dummy As String = strIpadress.Replace(":::", "-")

                '2つ以上":"が続く場合ダメ
                If dummy.IndexOf("-") > -1 Then
                    Throw New Exception("Is NOT IPv6 Address!!!")
                End If
                ' Each "::" becomes the hyphen marker: "fe80::1" turns into "fe80-1" and "::1"
                ' into "-1".
                strIpadress = strIpadress.Replace(IPV6_OMIT_STRING, "-")

                '先頭,末尾が":"の場合ダメ
                If strIpadress.Substring(0, 1) = ":" OrElse strIpadress.Substring(strIpadress.Length - 1, 1) = ":" Then
                    Throw New Exception("Is NOT IPv6 Address!!!")
                End If
                '組み込み例外処理エラー回避
                Dim arrSplitIp() As String = strIpadress.Split(CChar("-"))
                Dim splitCount As Integer = arrSplitIp.Length
                Dim strEdit As String = ""

                If splitCount = 1 Then '省略文字("::")を含まない場合
                    strEdit = ""
                    '書式チェックを行い、IPv6書式で記入されているか否かチェック
                    'アドレスの後方から補間する
                    Dim intEntry As Integer = SetNotOmittingIpV6AddressEx(strIpadress, strEdit)
                    ' Without "::", all eight groups must be written out. "1:2:3:4:5:6:7:8" counts
                    ' 8 and passes on, while "1:2:3" counts 3 and is rejected.
                    If intEntry <> 8 Then
                        Throw New Exception("Is NOT IPv6 Address!!!")
                    End If
                ElseIf splitCount = 2 Then
                    Dim strFore As String = ""
                    Dim strBack As String = ""
                    ' Each side of "::" is expanded on its own. An empty side, as in "::1" or
                    ' "1::", returns a count of 0 and an empty string.
                    Dim forecnt As Integer = SetNotOmittingIpV6AddressEx(arrSplitIp(0), strFore)
                    Dim backcnt As Integer = SetNotOmittingIpV6AddressEx(arrSplitIp(1), strBack)
                    ' This is the number of zero groups that "::" stands for; for "fe80::1" it is
                    ' 8 - (1 + 1) = 6. When the two sides already hold eight groups, as in
                    ' "1:2:3:4::5:6:7:8", the result is 0 and is rejected, so "::" must replace at
                    ' least one group. Totals above eight give a negative value and are rejected
                    ' too.
                    Dim insertCount As Integer = 8 - (forecnt + backcnt)
                    If insertCount < 1 Then
                        Throw New Exception("Is NOT IPv6 Address!!!")
                    End If
                    ' Builds the expanded form: the fore part, then insertCount groups of "0000",
                    ' then the back part. For example, "fe80::1" becomes
                    ' "fe80:0000:0000:0000:0000:0000:0000:0001".
                    strEdit = strFore
                    For intCnt As Integer = 0 To insertCount - 1
                        ' With "::1" the fore part is empty, so the first inserted group is
                        ' written without a leading colon.
                        If strEdit <> "" Then
                            strEdit = strEdit & ":" & FORMAT_STRING
                        Else
                            strEdit = FORMAT_STRING
                        End If
                    Next
                    ' An empty back part, as in "1::", adds nothing, leaving "0001" followed by
                    ' seven "0000" groups.
                    If strBack <> "" Then strEdit = strEdit & ":" & strBack
                Else
                    Throw New Exception("Is NOT IPv6 Address!!!")
                End If

                '要素内に不正な文字列が含まれていないかチェックする
                If (checkIpv6AddressElemnts(strEdit) = True) Then
                    Return True
                Else
                    Throw New Exception("Is NOT IPv6 Address!!!")
                End If
            Catch ex As Exception
                Return False
            End Try
        End Function
        ''' <summary>
        ''' IPv6アドレス要素チェック関数
        ''' </summary>
        ''' <param name="strIpAdress"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Shared Function checkIpv6AddressElemnts(ByVal strIpAdress As String) As Boolean
            ' Matches only the fully expanded form built by chkIPFormat, so a compressed or
            ' short-group address like "fe80::1" fails unless expanded first. Any Regex exception
            ' is rethrown as a plain Exception, which chkIPFormat's Catch turns into False.
            Dim checkResult As Boolean = True
            Dim strRegExp As String
            Try
                '0-9.a-f A-F 　のみで構成されていない場合
                strRegExp = "^[A-Fa-f0-9]{4}\:[A-Fa-f0-9]{4}\:[A-Fa-f0-9]{4}\:[A-Fa-f0-9]{4}\:[A-Fa-f0-9]{4}\:[A-Fa-f0-9]{4}\:[A-Fa-f0-9]{4}\:[A-Fa-f0-9]{4}$"
                If Regex.IsMatch(strIpAdress, strRegExp) = False Then
                    checkResult = False
                End If
            Catch ex As Exception
                checkResult = False
                Throw New Exception("Is NOT IPv6 Address!!!")
            End Try
            Return checkResult
        End Function

        ''' <summary>
        ''' IPv6アドレス要素補間関数
        ''' </summary>
        ''' <param name="strIpAdress"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Shared Function SetNotOmittingIpV6AddressEx(ByVal strIpAdress As String, ByRef strEdit As String) As Integer
            ' Returns the number of non-empty colon-separated groups, and through strEdit those
            ' groups padded to four characters and rejoined with ':'. Empty input leaves by Exit
            ' Function, returning the Integer default 0 with strEdit already "". Empty groups are
            ' skipped rather than counted.
            Dim intEntryCnt As Integer = 0
            Try
                strEdit = ""
                If strIpAdress = "" Then Exit Function
                Dim arrSplitIp() As String = strIpAdress.Split(CChar(":"))
                For Each strElement As String In arrSplitIp
                    If strElement <> "" Then
                        intEntryCnt += 1
                        ' Padding works by adding the "0000" prefix and keeping the last four
                        ' characters. So "1" becomes "00001" and then "0001", and "abc" becomes
                        ' "0000abc" and then "0abc". Groups of four or more characters are kept as
                        ' they are, so "12345" passes through and is rejected later by the element
                        ' pattern.
                        If strElement.Length < 4 Then
                            strElement = FORMAT_STRING & strElement
                            Dim strCnt As Integer = strElement.Length - ELEMENT_LENGTH
                            strElement = strElement.Substring(strCnt, ELEMENT_LENGTH)
                        End If
                        If strEdit <> "" Then
                            strEdit = strEdit & ":" & strElement
                        Else
                            strEdit = strElement
                        End If
                    End If
                Next
            Catch ex As Exception
                ' Any failure here becomes a plain Exception, which chkIPFormat converts to False.
                intEntryCnt = 0
                Throw New Exception("Is NOT IPv6 Address!!!")
            End Try
            Return intEntryCnt
        End Function

        ''' <summary>
        ''' IPv4アドレスフォーマットチェック関数
        ''' </summary>
        ''' <param name="strIpadress"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Shared Function checkIPv4(ByVal strIpadress As String) As Boolean
            Dim checkResult As Boolean = True

            Try
                ' E0号機 26機種不具合対応
                '0-9.a-f A-F 　のみで構成されていない場合
                If Not Regex.IsMatch(strIpadress, "^([0-9]|[01]?[0-9][0-9]|2[0-4][0-9]|25[0-5])\.([0-9]|[01]?[0-9][0-9]|2[0-4][0-9]|25[0-5])\.([0-9]|[01]?[0-9][0-9]|2[0-4][0-9]|25[0-5])\.([0-9]|[01]?[0-9][0-9]|2[0-4][0-9]|25[0-5])$") Then
                    checkResult = False
                End If
                ' 1～255のときOKだったのを0～255の範囲に変更

                Return checkResult
            Catch ex As Exception
                ' The Regex exception is rethrown as a plain Exception; inside chkIPFormat that
                ' ends as False.
                checkResult = False
                Throw New Exception("Is NOT IPv4 Address!!!")
            End Try

        End Function

        ''' <summary>
        ''' 文字チェック関数
        ''' </summary>
        ''' <param name="tgtVal">文字</param>
        ''' <param name="tgtPattern">パターン</param>
        ''' <returns>True:正常 False:不正</returns>
        ''' <remarks></remarks>
        Private Shared Function chkPattern(ByVal tgtVal As String, ByVal tgtPattern As String) As Boolean

            ' Wraps the pattern in ^ and $, so the whole value must match rather than a substring.
            ' There is no Try here, so a Nothing value makes Regex.Match throw
            ' ArgumentNullException out of the calling Valids.
            Dim mc As System.Text.RegularExpressions.Match
            mc = Text.RegularExpressions.Regex.Match(tgtVal, "^" & tgtPattern & "$")

            Return mc.Success 'チェックパターンに合致した場合はTrue

        End Function

#End Region

#Region "定数定義"

        ''' <summary>
        ''' Used both as the padding prefix in SetNotOmittingIpV6AddressEx and as each zero group
        ''' inserted in place of "::".
        ''' </summary>
        Private Const FORMAT_STRING As String = "0000"
        ''' <summary>
        ''' The compression marker that chkIPFormat swaps for a hyphen before splitting.
        ''' </summary>
        Private Const IPV6_OMIT_STRING As String = "::"
        Private Const SPLIT_STRING As String = ":"
        Private Const REPLACE_STRING As String = "-"
        ''' <summary>
        ''' The group width that padding trims to. It has to agree with the {4} repetition in the
        ''' element pattern, or padded groups would fail the final match.
        ''' </summary>
        Private Const ELEMENT_LENGTH As Integer = 4
        Private Const MINUS_NUM As Integer = 4

#End Region

    End Class

End Namespace
