' Models a domain filter with separate admission and rejection domains, each an enable item plus a
' CMailReceiveSmtpDomainInfoList, and a filter object holding one of each. The admission and
' rejection classes have the same members and the same Copy and Equals logic. They differ only in
' type, so one cannot be assigned where the other is expected. CMailReceiveSmtpDomainFilter.Copy
' calls Copy on both domains, each of which returns a new object and copies its own domain list.
' Equals walks the same path, admission before rejection and enable item before list, and stops at
' the first mismatch.
Option Explicit On
Option Strict On
Namespace Define.Objects.DeviceInfoDetail.Parameter.MailReceiveSmtp
    ''' <summary>
    ''' MFP設定情報 Device Information - parameter - Domain Filter - Admission Domainを格納したCAdmissionDomainクラス
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CMailReceiveSmtpAdmissionDomain
        ''' <summary>
        ''' 機能設定	Enable/Disable
        ''' </summary>
        ''' <remarks></remarks>
        Private myEnable As New Defines.Parameter.CDefineItem()
        ''' <summary>
        ''' Copy assigns the enable item directly, and Equals compares it first.
        ''' </summary>
        Public Property Enable() As Defines.Parameter.CDefineItem
            Get
                Return myEnable
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myEnable = value
            End Set
        End Property
        ''' <summary>
        ''' MFP設定情報 Device Information - parameter - Mail Receive SMTP - domain-filter - admission-domain - Domain Informationを格納したCMailReceiveSmtpDomainInfoListクラスを初期化
        ''' </summary>
        ''' <remarks></remarks>
        Private myMailReceiveSmtpDomainInfoList As New CMailReceiveSmtpDomainInfoList()
        ''' <summary>
        ''' Copy hands the new object the result of CMailReceiveSmtpDomainInfoList.Copy instead of
        ''' this instance. Equals leaves list equality to that list type's own Equals.
        ''' </summary>
        Public Property MailReceiveSmtpDomainInfoList() As CMailReceiveSmtpDomainInfoList
            Get
                Return myMailReceiveSmtpDomainInfoList
            End Get
            Set(ByVal value As CMailReceiveSmtpDomainInfoList)
                myMailReceiveSmtpDomainInfoList = value
            End Set
        End Property
        ''' <summary>
        ''' コピー
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Copy() As CMailReceiveSmtpAdmissionDomain
            ' Both members of the fresh object are replaced in the With block, so its
            ' field-initializer defaults do not survive.
            Dim objNewInfo As CMailReceiveSmtpAdmissionDomain = New CMailReceiveSmtpAdmissionDomain
            With objNewInfo
                .Enable = Enable
                .MailReceiveSmtpDomainInfoList = MailReceiveSmtpDomainInfoList.Copy()
            End With
            Return objNewInfo
        End Function
        ''' <summary>
        ''' 比較
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Equals(ByVal objInfo As CMailReceiveSmtpAdmissionDomain) As Boolean
            ' objInfo must not be Nothing. A differing enable item returns False before the domain
            ' list is compared.
            With objInfo
                If Not Enable.Equals(.Enable) Then
                    Return False
                End If
                If Not MailReceiveSmtpDomainInfoList.Equals(.MailReceiveSmtpDomainInfoList) Then
                    Return False
                End If
            End With
            ' This is reached only when both the enable item and the domain list compare equal.
            Return True
        End Function

    End Class
    ''' <summary>
    ''' MFP設定情報 Device Information - parameter - Domain Filter - Rejection Domainを格納したCRejectionDomainクラス
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CMailReceiveSmtpRejectionDomain
        ''' <summary>
        ''' 機能設定	Enable/Disable
        ''' </summary>
        ''' <remarks></remarks>
        Private myEnable As New Defines.Parameter.CDefineItem()
        ''' <summary>
        ''' This class has the same layout as the admission domain: an enable item and a domain list
        ''' of the same list type. It is kept as a separate class so the filter can tell the two
        ''' sides apart by type.
        ''' </summary>
        Public Property Enable() As Defines.Parameter.CDefineItem
            Get
                Return myEnable
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myEnable = value
            End Set
        End Property
        ''' <summary>
        ''' MFP設定情報 Device Information - parameter - Mail Receive SMTP - domain-filter - admission-domain - Domain Informationを格納したCDomainInfoListクラスを初期化
        ''' </summary>
        ''' <remarks></remarks>
        Private myMailReceiveSmtpDomainInfoList As New CMailReceiveSmtpDomainInfoList()
        ''' <summary>
        ''' Copy takes the list's own Copy for the new rejection domain instead of this instance,
        ''' and Equals delegates to the list's Equals.
        ''' </summary>
        Public Property MailReceiveSmtpDomainInfoList() As CMailReceiveSmtpDomainInfoList
            Get
                Return myMailReceiveSmtpDomainInfoList
            End Get
            Set(ByVal value As CMailReceiveSmtpDomainInfoList)
                myMailReceiveSmtpDomainInfoList = value
            End Set
        End Property
        ''' <summary>
        ''' コピー
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Copy() As CMailReceiveSmtpRejectionDomain
            ' This mirrors the admission domain's Copy: the enable item is assigned directly and
            ' the domain list is copied.
            Dim objNewInfo As CMailReceiveSmtpRejectionDomain = New CMailReceiveSmtpRejectionDomain
            With objNewInfo
                .Enable = Enable
                .MailReceiveSmtpDomainInfoList = MailReceiveSmtpDomainInfoList.Copy()
            End With
            Return objNewInfo
        End Function
        ''' <summary>
        ''' 比較
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Equals(ByVal objInfo As CMailReceiveSmtpRejectionDomain) As Boolean
            ' objInfo must not be Nothing. Comparison order is the enable item, then the domain
            ' list.
            With objInfo
                If Not Enable.Equals(.Enable) Then
                    Return False
                End If
                If Not MailReceiveSmtpDomainInfoList.Equals(.MailReceiveSmtpDomainInfoList) Then
                    Return False
                End If
            End With
            Return True
        End Function
    End Class
    ''' <summary>
    ''' MFP設定情報 Device Informatio - parameter - Domain Filter を格納したCDomainFilterクラス
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CMailReceiveSmtpDomainFilter
        ''' <summary>
        ''' MFPの設定情報 Seting Information - Device Information - parameter - Domain Filter - Admission Domain内容を格納するCAdmissionDomainクラスを初期化
        ''' </summary>
        ''' <remarks></remarks>
        Private myMailReceiveSmtpAdmissionDomain As New CMailReceiveSmtpAdmissionDomain()

        ''' <summary>
        ''' This must hold an object when Copy or Equals runs. Both call methods on it, so Nothing
        ''' would throw a NullReferenceException.
        ''' </summary>
        Public Property MailReceiveSmtpAdmissionDomain() As CMailReceiveSmtpAdmissionDomain
            Get
                Return myMailReceiveSmtpAdmissionDomain
            End Get
            Set(ByVal value As CMailReceiveSmtpAdmissionDomain)
                myMailReceiveSmtpAdmissionDomain = value
            End Set
        End Property
        ''' <summary>
        ''' MFPの設定情報 Seting Information - Device Information - parameter - Domain Filter - Rejection Domain内容を格納するCRejectionDomainクラスを初期化
        ''' </summary>
        ''' <remarks></remarks>
        Private myMailReceiveSmtpRejectionDomain As New CMailReceiveSmtpRejectionDomain()

        ''' <summary>
        ''' The same holds for the rejection side: Copy and Equals call methods on it, so it must
        ''' not be Nothing when they run.
        ''' </summary>
        Public Property MailReceiveSmtpRejectionDomain() As CMailReceiveSmtpRejectionDomain
            Get
                Return myMailReceiveSmtpRejectionDomain
            End Get
            Set(ByVal value As CMailReceiveSmtpRejectionDomain)
                myMailReceiveSmtpRejectionDomain = value
            End Set
        End Property
        ''' <summary>
        ''' コピー
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Copy() As CMailReceiveSmtpDomainFilter
            ' Admission is copied before rejection. Each call returns a new domain object built by
            ' that class's Copy, so the new filter never holds this filter's domain objects.
            Dim objNewInfo As CMailReceiveSmtpDomainFilter = New CMailReceiveSmtpDomainFilter
            With objNewInfo
                .MailReceiveSmtpAdmissionDomain = MailReceiveSmtpAdmissionDomain.Copy()
                .MailReceiveSmtpRejectionDomain = MailReceiveSmtpRejectionDomain.Copy()
            End With
            Return objNewInfo
        End Function
        ''' <summary>
        ''' 比較
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Equals(ByVal objInfo As CMailReceiveSmtpDomainFilter) As Boolean
            With objInfo
                ' Admission is checked first. Filters whose admission domains differ return False
                ' without comparing rejection domains, and the admission check itself stops at its
                ' enable item when that item differs.
                If Not MailReceiveSmtpAdmissionDomain.Equals(.MailReceiveSmtpAdmissionDomain) Then
                    Return False
                End If
                If Not MailReceiveSmtpRejectionDomain.Equals(.MailReceiveSmtpRejectionDomain) Then
                    Return False
                End If
            End With
            ' True here means both domains matched member by member, each down through its enable
            ' item and domain list.
            Return True
        End Function

    End Class
End Namespace
