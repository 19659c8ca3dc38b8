' Holds a set of SMTP receive settings as CDefineItem values plus nested Authentication and
' DomainFilter groups, and provides a copy and a value comparison. Copy and Equals walk the
' members in the same declared order. A property added here must be added to both methods, or
' copies will drop it and comparisons will ignore it.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail
Public Class CMailReceiveSmtp
    Public Property Enable As CDefineItem = New CDefineItem
    Public Property SslType As CDefineItem = New CDefineItem
    Public Property PortNo As CDefineItem = New CDefineItem
    Public Property SslPortNo As CDefineItem = New CDefineItem
    Public Property TimeOut As CDefineItem = New CDefineItem

    ''' <summary>
    ''' Unlike the CDefineItem members, these two groups are duplicated and compared through their
    ''' own Copy and Equals.
    ''' </summary>
    Public Property Authentication As DeviceInfoDetail.Parameter.MailReceiveSmtp.CAuthentication = New DeviceInfoDetail.Parameter.MailReceiveSmtp.CAuthentication
    Public Property DomainFilter As DeviceInfoDetail.Parameter.MailReceiveSmtp.CDomainFilter = New DeviceInfoDetail.Parameter.MailReceiveSmtp.CDomainFilter

    Public Property DsnResult As CDefineItem = New CDefineItem
    Public Property MaxConnectCount As CDefineItem = New CDefineItem

    ''' <summary>
    ''' Each CDefineItem value is assigned as it is, so the copy holds whatever this instance holds
    ''' for it; only the two nested groups are rebuilt through Copy.
    ''' </summary>
    Public Function Copy() As CMailReceiveSmtp
        Dim objReturn As CMailReceiveSmtp = New CMailReceiveSmtp
        With objReturn
            .Enable = Me.Enable
            .SslType = Me.SslType
            .PortNo = Me.PortNo
            .SslPortNo = Me.SslPortNo
            .TimeOut = Me.TimeOut
            .Authentication = Me.Authentication.Copy()
            .DomainFilter = Me.DomainFilter.Copy()
            .DsnResult = Me.DsnResult
            .MaxConnectCount = Me.MaxConnectCount
        End With
        Return objReturn
    End Function

    ''' <summary>
    ''' Stops at the first member that differs, so True means all nine members matched. objInfo must
    ''' not be Nothing, because reading its members through the With block would throw
    ''' NullReferenceException.
    ''' </summary>
    Public Function Equals(ByVal objInfo As CMailReceiveSmtp) As Boolean
        With objInfo
            If Not Me.Enable.Equals(.Enable) Then Return False
            If Not Me.SslType.Equals(.SslType) Then Return False
            If Not Me.PortNo.Equals(.PortNo) Then Return False
            If Not Me.SslPortNo.Equals(.SslPortNo) Then Return False
            If Not Me.TimeOut.Equals(.TimeOut) Then Return False
            If Not Me.Authentication.Equals(.Authentication) Then Return False
            If Not Me.DomainFilter.Equals(.DomainFilter) Then Return False
            If Not Me.DsnResult.Equals(.DsnResult) Then Return False
            If Not Me.MaxConnectCount.Equals(.MaxConnectCount) Then Return False
        End With
        Return True
    End Function
End Class
End Namespace
