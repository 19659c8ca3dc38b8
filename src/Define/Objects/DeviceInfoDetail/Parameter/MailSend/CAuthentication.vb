' Holds send-side authentication data as a Type item, a PopBeforeSmtpSetting item and a
' CSmtpAuthSetting. The Imports line lets CSmtpAuthSetting be named without its MailReceiveSmtp
' namespace. Copy and Equals treat the two items the same way the item classes do, and hand the
' nested setting to CSmtpAuthSetting's own Copy and Equals.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DeviceInfoDetail.Parameter.MailReceiveSmtp
Namespace Define.Objects.DeviceInfoDetail.Parameter.MailSend
Public Class CAuthentication
#Region "Define"
    Private myType As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
    Public Property Type() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return myType
        End Get
        Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
            myType = value
        End Set
    End Property

    Private myPopBeforeSmtpSetting As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
    Public Property PopBeforeSmtpSetting() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return myPopBeforeSmtpSetting
        End Get
        Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
            myPopBeforeSmtpSetting = value
        End Set
    End Property

    Private mySmtpAuthSetting As New CSmtpAuthSetting
    Public Property SmtpAuthSetting() As CSmtpAuthSetting
        Get
            Return mySmtpAuthSetting
        End Get
        Set(ByVal value As CSmtpAuthSetting)
            mySmtpAuthSetting = value
        End Set
    End Property
#End Region
#Region "Method"
    Public Function Copy() As CAuthentication
        Dim objTemp As New CAuthentication()
        With objTemp
            .Type = Me.Type
            .PopBeforeSmtpSetting = Me.PopBeforeSmtpSetting
            ' Copy is called without parentheses, which Visual Basic allows for a function with no
            ' parameters. The setting is duplicated here, while Type and PopBeforeSmtpSetting are
            ' assigned as is.
            .SmtpAuthSetting = Me.SmtpAuthSetting.Copy
        End With
        Return objTemp
    End Function
    ''' <summary>
    ''' Checks Type, then PopBeforeSmtpSetting, then the five items of the nested setting, and
    ''' returns False at the first mismatch. Nothing as objInfo raises NullReferenceException.
    ''' </summary>
    Public Function Equals(ByVal objInfo As CAuthentication) As Boolean
        With objInfo
            If Me.Type.Equals(.Type) = False Then Return False
            If Me.PopBeforeSmtpSetting.Equals(.PopBeforeSmtpSetting) = False Then Return False
            If Me.SmtpAuthSetting.Equals(.SmtpAuthSetting) = False Then Return False
        End With
        Return True
    End Function
#End Region
End Class
End Namespace
