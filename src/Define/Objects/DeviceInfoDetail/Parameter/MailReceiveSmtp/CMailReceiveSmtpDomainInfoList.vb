' Wraps an ArraySize item and one CMailReceiveSmtpDomainInfo. CMailReceiveSmtpRejectionDomain
' holds this list and reaches it through Copy and Equals. ArraySize is carried as is, while the
' domain entry is duplicated through its own Copy.
Namespace Define.Objects.DeviceInfoDetail.Parameter.MailReceiveSmtp
Public Class CMailReceiveSmtpDomainInfoList
#Region "Define"
    Private myArraySize As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
    Public Property ArraySize() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return myArraySize
        End Get
        Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
            myArraySize = value
        End Set
    End Property

    Private myMailReceiveSmtpDomainInfo As New CMailReceiveSmtpDomainInfo
    Public Property MailReceiveSmtpDomainInfo() As CMailReceiveSmtpDomainInfo
        Get
            Return myMailReceiveSmtpDomainInfo
        End Get
        Set(ByVal value As CMailReceiveSmtpDomainInfo)
            myMailReceiveSmtpDomainInfo = value
        End Set
    End Property
#End Region
#Region "Method"
    Public Function Copy() As CMailReceiveSmtpDomainInfoList
        Dim objTemp As New CMailReceiveSmtpDomainInfoList()
        With objTemp
            .ArraySize = Me.ArraySize
            ' Calling Copy gives the new list its own CMailReceiveSmtpDomainInfo object. Assigning
            ' Me.MailReceiveSmtpDomainInfo directly would leave both lists holding the same one.
            .MailReceiveSmtpDomainInfo = Me.MailReceiveSmtpDomainInfo.Copy()
        End With
        Return objTemp
    End Function
    ''' <summary>
    ''' Compares ArraySize first, then the entry's three items. Nothing as objInfo raises
    ''' NullReferenceException.
    ''' </summary>
    Public Function Equals(ByVal objInfo As CMailReceiveSmtpDomainInfoList) As Boolean
        With objInfo
            If Me.ArraySize.Equals(.ArraySize) = False Then Return False
            If Me.MailReceiveSmtpDomainInfo.Equals(.MailReceiveSmtpDomainInfo) = False Then Return False
        End With
        Return True
    End Function
#End Region
End Class
End Namespace
