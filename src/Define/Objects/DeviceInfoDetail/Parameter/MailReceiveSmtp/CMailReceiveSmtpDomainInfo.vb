' Carries one domain entry as three CDefineItem values, Index, Entry and Domain, and supports
' copying and comparing it. CMailReceiveSmtpDomainInfoList holds one instance and calls both
' methods on it. A change to the set of properties here therefore changes how that list copies and
' compares.
Namespace Define.Objects.DeviceInfoDetail.Parameter.MailReceiveSmtp
Public Class CMailReceiveSmtpDomainInfo
#Region "Define"
    Private myIndex As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
    Public Property Index() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return myIndex
        End Get
        Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
            myIndex = value
        End Set
    End Property

    Private myEntry As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
    Public Property Entry() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return myEntry
        End Get
        Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
            myEntry = value
        End Set
    End Property

    Private myDomain As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
    Public Property Domain() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return myDomain
        End Get
        Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
            myDomain = value
        End Set
    End Property
#End Region
#Region "Method"
    ''' <summary>
    ''' Assigns the three items onto a new instance, replacing the items its field initializers
    ''' made. No Copy is called on the items.
    ''' </summary>
    Public Function Copy() As CMailReceiveSmtpDomainInfo
        Dim objTemp As New CMailReceiveSmtpDomainInfo()
        With objTemp
            .Index = Me.Index
            .Entry = Me.Entry
            .Domain = Me.Domain
        End With
        Return objTemp
    End Function
    ''' <summary>
    ''' Returns False at the first unequal item, in the order Index, Entry, Domain. A pair with
    ''' equal Index and Entry but a different Domain fails only on the last check. A Nothing
    ''' argument raises NullReferenceException.
    ''' </summary>
    Public Function Equals(ByVal objInfo As CMailReceiveSmtpDomainInfo) As Boolean
        With objInfo
            If Me.Index.Equals(.Index) = False Then Return False
            If Me.Entry.Equals(.Entry) = False Then Return False
            If Me.Domain.Equals(.Domain) = False Then Return False
        End With
        Return True
    End Function
#End Region
End Class
End Namespace
