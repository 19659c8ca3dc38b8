' Models a domain filter with two parts. An admission-domain object holds an enable item and a
' CDomainInfoList, and a filter object holds one admission domain and one rejection domain. Copy
' on the filter calls CAdmissionDomain.Copy and CRejectionDomain.Copy. CAdmissionDomain.Copy in
' turn calls CDomainInfoList.Copy, so on the admission side a filter copy builds new objects down
' to the CDomainInfo entry. Equals follows the same nesting and returns False at the first member
' that differs.
Namespace Define.Objects.DeviceInfoDetail.Parameter.MailReceiveSmtp
    ''' <summary>
    ''' MFP設定情報 Device Information - parameter - Domain Filter - Admission Domainを格納したCAdmissionDomainクラス
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CAdmissionDomain
        ''' <summary>
        ''' 機能設定	Enable/Disable
        ''' </summary>
        ''' <remarks></remarks>
        Private myEnable As New Defines.Parameter.CDefineItem()
        Public Property Enable() As Defines.Parameter.CDefineItem
            Get
                Return myEnable
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myEnable = value
            End Set
        End Property
        ''' <summary>
        ''' ドメイン情報リスト
        ''' </summary>
        ''' <remarks></remarks>
        Private myDomainInfoList As New CDomainInfoList()
        ''' <summary>
        ''' Copy gives the new admission domain the list returned by CDomainInfoList.Copy, which
        ''' itself holds a new CDomainInfo. Setting this to Nothing makes both Copy and Equals throw
        ''' a NullReferenceException.
        ''' </summary>
        Public Property DomainInfoList() As CDomainInfoList
            Get
                Return myDomainInfoList
            End Get
            Set(ByVal value As CDomainInfoList)
                myDomainInfoList = value
            End Set
        End Property
        ''' <summary>
        ''' コピー
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Copy() As CAdmissionDomain
            Dim objNewInfo As CAdmissionDomain = New CAdmissionDomain
            With objNewInfo
                ' The enable item is assigned directly, while the domain list goes through its own
                ' Copy.
                .Enable = Enable
                .DomainInfoList = DomainInfoList.Copy()
            End With
            Return objNewInfo
        End Function
        ''' <summary>
        ''' 比較
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Equals(ByVal objInfo As CAdmissionDomain) As Boolean
            With objInfo
                ' objInfo must not be Nothing. The enable item is checked before the list, so a
                ' differing enable item returns False without walking the list.
                If Not Enable.Equals(.Enable) Then
                    Return False
                End If
                ' This delegates to CDomainInfoList.Equals, which compares the array-size item and
                ' then the single CDomainInfo.
                If Not DomainInfoList.Equals(.DomainInfoList) Then
                    Return False
                End If
            End With
            Return True
        End Function
    End Class
    ''' <summary>
    ''' MFP設定情報 Device Information - parameter - Domain Filter を格納したCDomainFilterクラス
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CDomainFilter
        ''' <summary>
        ''' Admission Domain
        ''' </summary>
        ''' <remarks></remarks>
        Private myAdmissionDomain As New CAdmissionDomain()
        ''' <summary>
        ''' This must hold an object when Copy or Equals runs, since both call methods on it.
        ''' Nothing here would throw a NullReferenceException.
        ''' </summary>
        Public Property AdmissionDomain() As CAdmissionDomain
            Get
                Return myAdmissionDomain
            End Get
            Set(ByVal value As CAdmissionDomain)
                myAdmissionDomain = value
            End Set
        End Property
        ''' <summary>
        ''' Rejection Domain
        ''' </summary>
        ''' <remarks></remarks>
        Private myRejectionDomain As New CRejectionDomain()
        Public Property RejectionDomain() As CRejectionDomain
            Get
                Return myRejectionDomain
            End Get
            Set(ByVal value As CRejectionDomain)
                myRejectionDomain = value
            End Set
        End Property
        ''' <summary>
        ''' コピー
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Copy() As CDomainFilter
            Dim objNewInfo As CDomainFilter = New CDomainFilter
            With objNewInfo
                ' Each side is copied through its own Copy, admission first and then rejection.
                .AdmissionDomain = AdmissionDomain.Copy()
                .RejectionDomain = RejectionDomain.Copy()
            End With
            Return objNewInfo
        End Function
        ''' <summary>
        ''' 比較
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Equals(ByVal objInfo As CDomainFilter) As Boolean
            With objInfo
                ' Admission is compared before rejection. A mismatch in admission returns False
                ' without comparing rejection at all.
                If Not AdmissionDomain.Equals(.AdmissionDomain) Then
                    Return False
                End If
                If Not RejectionDomain.Equals(.RejectionDomain) Then
                    Return False
                End If
            End With
            Return True
        End Function
    End Class
End Namespace
