Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail

    ''' <summary>
    ''' メール受信（POP）の定義
    ''' </summary>
    Public Class CMailReceive

        ''' <summary>
        ''' Eleven CDefineItem properties plus AutoReceiveCheck and VerificationStrength make up the
        ''' thirteen members. Each is created New, so a default instance has no member set to
        ''' Nothing.
        ''' </summary>
        Public Property Enable As New CDefineItem
        Public Property ServerAddress As New CDefineItem
        Public Property PortNo As New CDefineItem
        Public Property User As New CDefineItem
        Public Property Password As New CDefineItem
        Public Property Apop As New CDefineItem
        Public Property TimeOut As New CDefineItem
        Public Property UserSslTsl As New CDefineItem
        Public Property SslTslPortNo As New CDefineItem
        Public Property MdnResult As New CDefineItem
        Public Property ReplayMdn As New CDefineItem
        Public Property AutoReceiveCheck As New Parameter.MailReceive.CAutoReceiveCheck
        ''' <summary>
        ''' VerificationStrength is named without a Parameter path, unlike AutoReceiveCheck. Its
        ''' Copy is still called the same way as every other member's.
        ''' </summary>
        Public Property VerificationStrength As New CVerificationStrength

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CMailReceive
        '------------------------------------------------------------------------------
        Public Function Copy() As CMailReceive

            ' Thirteen assignments follow, one per property. The count must match the property
            ' list, or a newly added member falls back to its New default in the copy.
            Dim objReturn As New CMailReceive
            With objReturn
                .Enable = Me.Enable.Copy()
                .ServerAddress = Me.ServerAddress.Copy()
                .PortNo = Me.PortNo.Copy()
                .User = Me.User.Copy()
                ' Password is duplicated through the same CDefineItem.Copy call as every other
                ' item, with no separate handling.
                .Password = Me.Password.Copy()
                .Apop = Me.Apop.Copy()
                .TimeOut = Me.TimeOut.Copy()
                .UserSslTsl = Me.UserSslTsl.Copy()
                .SslTslPortNo = Me.SslTslPortNo.Copy()
                .MdnResult = Me.MdnResult.Copy()
                .ReplayMdn = Me.ReplayMdn.Copy()
                .AutoReceiveCheck = Me.AutoReceiveCheck.Copy()
                .VerificationStrength = Me.VerificationStrength.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
