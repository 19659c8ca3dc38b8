' Carries SMTP authentication as five CDefineItem values and supports copying them and comparing
' them in a fixed order. CSmtpAuthSettingList holds one instance and CAuthentication in MailSend
' holds another, and both call Copy and Equals on it. A property added here must therefore be
' added to both methods before those callers will copy and compare it.
Namespace Define.Objects.DeviceInfoDetail.Parameter.MailReceiveSmtp
''' <summary>
''' One SMTP authentication account with Index, Entry, User, Password and Realm. It is also the
''' send-side SMTP authentication of MailSend (User, Password, Realm). It is a distinct type from
''' CMailReceiveSmtpAuthSetting, so neither can stand in for the other.
''' </summary>
Public Class CSmtpAuthSetting
#Region "Define"
    ''' <summary>
    ''' Every field starts as its own new CDefineItem, so a fresh instance has five items that are
    ''' not Nothing, and Equals can call through them.
    ''' </summary>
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

    Private myUser As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
    Public Property User() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return myUser
        End Get
        Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
            myUser = value
        End Set
    End Property

    Private myPassword As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
    Public Property Password() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return myPassword
        End Get
        Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
            myPassword = value
        End Set
    End Property

    ''' <summary>
    ''' Realm is the one item this class has beyond CMailReceiveSmtpAuthSetting, and both Copy and
    ''' Equals include it.
    ''' </summary>
    Private myRealm As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
    Public Property Realm() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return myRealm
        End Get
        Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
            myRealm = value
        End Set
    End Property
#End Region
#Region "Method"
    ''' <summary>
    ''' The five items are assigned straight across. Any sharing with Me follows from what
    ''' CDefineItem is.
    ''' </summary>
    Public Function Copy() As CSmtpAuthSetting
        ' The field initializers of objTemp run first, and the assignments below then overwrite
        ' their items.
        Dim objTemp As New CSmtpAuthSetting()
        With objTemp
            .Index = Me.Index
            .Entry = Me.Entry
            .User = Me.User
            .Password = Me.Password
            .Realm = Me.Realm
        End With
        Return objTemp
    End Function
    ''' <summary>
    ''' Compares the five items in declaration order with CDefineItem.Equals and returns False at
    ''' the first mismatch. Two accounts that match on Index, Entry, User and Password but not on
    ''' Realm fail only at the fifth check.
    ''' </summary>
    Public Function Equals(ByVal objInfo As CSmtpAuthSetting) As Boolean
        ' objInfo must not be Nothing, because the first read through With raises
        ' NullReferenceException.
        With objInfo
            If Me.Index.Equals(.Index) = False Then Return False
            If Me.Entry.Equals(.Entry) = False Then Return False
            If Me.User.Equals(.User) = False Then Return False
            If Me.Password.Equals(.Password) = False Then Return False
            If Me.Realm.Equals(.Realm) = False Then Return False
        End With
        ' Reached only when all five items compared equal.
        Return True
    End Function
#End Region
End Class
End Namespace
