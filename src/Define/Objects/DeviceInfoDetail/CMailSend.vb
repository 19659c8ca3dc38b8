' Holds mail send settings as thirteen CDefineItem values and five nested groups, with a copy and
' a member-by-member comparison. Copy builds a new instance and Equals compares two instances, and
' both walk all eighteen members in declaration order. Nested groups are handled through their own
' Copy and Equals, while CDefineItem values are assigned and compared directly. A property added
' here must be added to both methods, or copies will drop it and comparisons will ignore it.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail
Public Class CMailSend
    Public Property Enable As CDefineItem = New CDefineItem
    Public Property ScanSending As CDefineItem = New CDefineItem
    Public Property ServerAddress As CDefineItem = New CDefineItem
    Public Property PortNo As CDefineItem = New CDefineItem
    Public Property From As CDefineItem = New CDefineItem
    Public Property ReplyTo As CDefineItem = New CDefineItem
    Public Property UserSslTsl As CDefineItem = New CDefineItem
    Public Property EncryptionSetting As CDefineItem = New CDefineItem
    ''' <summary>
    ''' This member is a CVerificationStrength rather than a Parameter.MailSend type, yet Copy and
    ''' Equals treat it like the other nested groups by calling its own Copy and Equals.
    ''' </summary>
    Public Property VerificationStrength As CVerificationStrength = New CVerificationStrength
    Public Property SslTslPortNo As CDefineItem = New CDefineItem
    Public Property StatusNotify As CDefineItem = New CDefineItem
    Public Property TotalCounterNotify As CDefineItem = New CDefineItem
    ''' <summary>
    ''' Mdn, Authentication, ServerLimit and BinaryDivision are nested groups, so the methods below
    ''' delegate to their Copy and Equals instead of assigning them.
    ''' </summary>
    Public Property Mdn As DeviceInfoDetail.Parameter.MailSend.CMdn = New DeviceInfoDetail.Parameter.MailSend.CMdn
    Public Property Authentication As DeviceInfoDetail.Parameter.MailSend.CAuthentication = New DeviceInfoDetail.Parameter.MailSend.CAuthentication
    Public Property FromSelect As CDefineItem = New CDefineItem
    Public Property TimeOut As CDefineItem = New CDefineItem
    Public Property ServerLimit As DeviceInfoDetail.Parameter.MailSend.CServerLimit = New DeviceInfoDetail.Parameter.MailSend.CServerLimit
    Public Property BinaryDivision As DeviceInfoDetail.Parameter.MailSend.CBinaryDivision = New DeviceInfoDetail.Parameter.MailSend.CBinaryDivision

    ''' <summary>
    ''' Every property of the new instance is overwritten, so its default initializers are
    ''' discarded. The thirteen CDefineItem values are taken as they are, and the five nested groups
    ''' come from their own Copy calls.
    ''' </summary>
    Public Function Copy() As CMailSend
        Dim objReturn As CMailSend = New CMailSend
        With objReturn
            .Enable = Me.Enable
            .ScanSending = Me.ScanSending
            .ServerAddress = Me.ServerAddress
            .PortNo = Me.PortNo
            .From = Me.From
            .ReplyTo = Me.ReplyTo
            .UserSslTsl = Me.UserSslTsl
            .EncryptionSetting = Me.EncryptionSetting
            .VerificationStrength = Me.VerificationStrength.Copy()
            .SslTslPortNo = Me.SslTslPortNo
            .StatusNotify = Me.StatusNotify
            .TotalCounterNotify = Me.TotalCounterNotify
            .Mdn = Me.Mdn.Copy()
            .Authentication = Me.Authentication.Copy()
            .FromSelect = Me.FromSelect
            .TimeOut = Me.TimeOut
            .ServerLimit = Me.ServerLimit.Copy()
            .BinaryDivision = Me.BinaryDivision.Copy()
        End With
        Return objReturn
    End Function

    ''' <summary>
    ''' Compares in declaration order and returns False at the first mismatch, so later members are
    ''' not examined once one differs; True means all eighteen matched. objInfo must not be Nothing,
    ''' since reading its members through the With block throws NullReferenceException.
    ''' </summary>
    Public Function Equals(ByVal objInfo As CMailSend) As Boolean
        With objInfo
            If Not Me.Enable.Equals(.Enable) Then Return False
            If Not Me.ScanSending.Equals(.ScanSending) Then Return False
            If Not Me.ServerAddress.Equals(.ServerAddress) Then Return False
            If Not Me.PortNo.Equals(.PortNo) Then Return False
            If Not Me.From.Equals(.From) Then Return False
            If Not Me.ReplyTo.Equals(.ReplyTo) Then Return False
            If Not Me.UserSslTsl.Equals(.UserSslTsl) Then Return False
            If Not Me.EncryptionSetting.Equals(.EncryptionSetting) Then Return False
            If Not Me.VerificationStrength.Equals(.VerificationStrength) Then Return False
            If Not Me.SslTslPortNo.Equals(.SslTslPortNo) Then Return False
            If Not Me.StatusNotify.Equals(.StatusNotify) Then Return False
            If Not Me.TotalCounterNotify.Equals(.TotalCounterNotify) Then Return False
            If Not Me.Mdn.Equals(.Mdn) Then Return False
            If Not Me.Authentication.Equals(.Authentication) Then Return False
            If Not Me.FromSelect.Equals(.FromSelect) Then Return False
            If Not Me.TimeOut.Equals(.TimeOut) Then Return False
            If Not Me.ServerLimit.Equals(.ServerLimit) Then Return False
            ' BinaryDivision is checked last, so it decides the result only when the other
            ' seventeen members already match.
            If Not Me.BinaryDivision.Equals(.BinaryDivision) Then Return False
        End With
        Return True
    End Function
End Class
End Namespace
