' Groups an SMTP send settings object and an SMTP receive settings object. Copy duplicates each
' one through its own Copy, and Equals returns True only when both nested Equals calls return
' True.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail
Public Class CNetworkFax
    Public Property SmtpSend As DeviceInfoDetail.Parameter.NetworkFax.CSmtpSend = New DeviceInfoDetail.Parameter.NetworkFax.CSmtpSend
    Public Property SmtpReceive As DeviceInfoDetail.Parameter.NetworkFax.CSmtpReceive = New DeviceInfoDetail.Parameter.NetworkFax.CSmtpReceive

    Public Function Copy() As CNetworkFax
        Dim objReturn As CNetworkFax = New CNetworkFax
        With objReturn
            .SmtpSend = Me.SmtpSend.Copy()
            .SmtpReceive = Me.SmtpReceive.Copy()
        End With
        Return objReturn
    End Function

    ''' <summary>
    ''' SmtpSend is compared first, so SmtpReceive is checked only when the send settings match.
    ''' objInfo must not be Nothing.
    ''' </summary>
    Public Function Equals(ByVal objInfo As CNetworkFax) As Boolean
        With objInfo
            If Not Me.SmtpSend.Equals(.SmtpSend) Then Return False
            If Not Me.SmtpReceive.Equals(.SmtpReceive) Then Return False
        End With
        Return True
    End Function
End Class
End Namespace
