' Combines an Enable item with a CMailReceiveSmtpDomainInfoList and copies or compares them
' together. CMailReceiveSmtpDomainFilter reaches this class through Copy and Equals. Each call
' here passes down to the list and from there to its single domain entry.
Namespace Define.Objects.DeviceInfoDetail.Parameter.MailReceiveSmtp
Public Class CMailReceiveSmtpRejectionDomain
#Region "Define"
    Private myEnable As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
    Public Property Enable() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return myEnable
        End Get
        Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
            myEnable = value
        End Set
    End Property

    Private myMailReceiveSmtpDomainInfoList As New CMailReceiveSmtpDomainInfoList
    Public Property MailReceiveSmtpDomainInfoList() As CMailReceiveSmtpDomainInfoList
        Get
            Return myMailReceiveSmtpDomainInfoList
        End Get
        Set(ByVal value As CMailReceiveSmtpDomainInfoList)
            myMailReceiveSmtpDomainInfoList = value
        End Set
    End Property
#End Region
#Region "Method"
    ''' <summary>
    ''' Enable is assigned as is. The list goes through its own Copy, which in turn copies its
    ''' domain entry, so the new object gets its own list and entry objects.
    ''' </summary>
    Public Function Copy() As CMailReceiveSmtpRejectionDomain
        Dim objTemp As New CMailReceiveSmtpRejectionDomain()
        With objTemp
            .Enable = Me.Enable
            .MailReceiveSmtpDomainInfoList = Me.MailReceiveSmtpDomainInfoList.Copy()
        End With
        Return objTemp
    End Function
    ''' <summary>
    ''' Enable is checked before the list. Nothing as objInfo raises NullReferenceException.
    ''' </summary>
    Public Function Equals(ByVal objInfo As CMailReceiveSmtpRejectionDomain) As Boolean
        With objInfo
            If Me.Enable.Equals(.Enable) = False Then Return False
            If Me.MailReceiveSmtpDomainInfoList.Equals(.MailReceiveSmtpDomainInfoList) = False Then Return False
        End With
        Return True
    End Function
#End Region
End Class
End Namespace
