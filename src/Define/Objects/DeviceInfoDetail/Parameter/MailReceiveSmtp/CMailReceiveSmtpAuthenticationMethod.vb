' Keeps four CDefineItem values, Login, Plain, CramMd5 and DigestMd5, and supports copying them
' and comparing them item by item. No method reads what the items hold; the class only carries
' them. Copy and Equals list the four properties in the same order, and any new property must be
' added to both.
Namespace Define.Objects.DeviceInfoDetail.Parameter.MailReceiveSmtp
Public Class CMailReceiveSmtpAuthenticationMethod
#Region "Define"
    Private myLogin As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
    Public Property Login() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return myLogin
        End Get
        Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
            myLogin = value
        End Set
    End Property

    Private myPlain As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
    Public Property Plain() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return myPlain
        End Get
        Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
            myPlain = value
        End Set
    End Property

    Private myCramMd5 As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
    Public Property CramMd5() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return myCramMd5
        End Get
        Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
            myCramMd5 = value
        End Set
    End Property

    Private myDigestMd5 As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
    Public Property DigestMd5() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return myDigestMd5
        End Get
        Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
            myDigestMd5 = value
        End Set
    End Property
#End Region
#Region "Method"
    ''' <summary>
    ''' The new instance's field initializers create four CDefineItem objects that these assignments
    ''' replace straight away. Nothing beyond the four items themselves is passed to the new
    ''' instance, and no Copy is called on them.
    ''' </summary>
    Public Function Copy() As CMailReceiveSmtpAuthenticationMethod
        Dim objTemp As New CMailReceiveSmtpAuthenticationMethod()
        With objTemp
            .Login = Me.Login
            .Plain = Me.Plain
            .CramMd5 = Me.CramMd5
            .DigestMd5 = Me.DigestMd5
        End With
        Return objTemp
    End Function
    ''' <summary>
    ''' Checks in declaration order and stops at the first item whose Equals gives False. Two
    ''' objects that differ only in DigestMd5 pass three checks and fail on the fourth. Passing
    ''' Nothing raises NullReferenceException at the first read through With.
    ''' </summary>
    Public Function Equals(ByVal objInfo As CMailReceiveSmtpAuthenticationMethod) As Boolean
        With objInfo
            If Me.Login.Equals(.Login) = False Then Return False
            If Me.Plain.Equals(.Plain) = False Then Return False
            If Me.CramMd5.Equals(.CramMd5) = False Then Return False
            If Me.DigestMd5.Equals(.DigestMd5) = False Then Return False
        End With
        ' Reached only when all four items compared equal.
        Return True
    End Function
#End Region
End Class
End Namespace
