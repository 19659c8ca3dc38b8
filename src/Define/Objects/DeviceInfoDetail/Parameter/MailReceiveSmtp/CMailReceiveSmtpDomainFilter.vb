' Groups an admission-domain object and a rejection-domain object, and copies or compares them as
' a pair. Unlike the item classes, this class duplicates both members through their own Copy
' methods and compares them through their own Equals. A copy therefore holds whatever those Copy
' methods return.
Namespace Define.Objects.DeviceInfoDetail.Parameter.MailReceiveSmtp
Public Class CMailReceiveSmtpDomainFilter
#Region "Define"
    Private myMailReceiveSmtpAdmissionDomain As New CMailReceiveSmtpAdmissionDomain
    Public Property MailReceiveSmtpAdmissionDomain() As CMailReceiveSmtpAdmissionDomain
        Get
            Return myMailReceiveSmtpAdmissionDomain
        End Get
        Set(ByVal value As CMailReceiveSmtpAdmissionDomain)
            myMailReceiveSmtpAdmissionDomain = value
        End Set
    End Property

    Private myMailReceiveSmtpRejectionDomain As New CMailReceiveSmtpRejectionDomain
    Public Property MailReceiveSmtpRejectionDomain() As CMailReceiveSmtpRejectionDomain
        Get
            Return myMailReceiveSmtpRejectionDomain
        End Get
        Set(ByVal value As CMailReceiveSmtpRejectionDomain)
            myMailReceiveSmtpRejectionDomain = value
        End Set
    End Property
#End Region
#Region "Method"
    ''' <summary>
    ''' The rejection side's Copy builds a new object and in turn copies its domain list, so on that
    ''' side the copy reaches two levels further down.
    ''' </summary>
    Public Function Copy() As CMailReceiveSmtpDomainFilter
        Dim objTemp As New CMailReceiveSmtpDomainFilter()
        With objTemp
            .MailReceiveSmtpAdmissionDomain = Me.MailReceiveSmtpAdmissionDomain.Copy()
            .MailReceiveSmtpRejectionDomain = Me.MailReceiveSmtpRejectionDomain.Copy()
        End With
        Return objTemp
    End Function
    ''' <summary>
    ''' Admission is compared before rejection. Nothing as objInfo raises NullReferenceException.
    ''' </summary>
    Public Function Equals(ByVal objInfo As CMailReceiveSmtpDomainFilter) As Boolean
        With objInfo
            If Me.MailReceiveSmtpAdmissionDomain.Equals(.MailReceiveSmtpAdmissionDomain) = False Then Return False
            If Me.MailReceiveSmtpRejectionDomain.Equals(.MailReceiveSmtpRejectionDomain) = False Then Return False
        End With
        Return True
    End Function
#End Region
End Class
End Namespace
