' Holds one receive-side SMTP authentication account as four CDefineItem values (Index, Entry,
' User and Password) and supports copying and comparing it. Copy sets the four properties of a new
' instance from this one. Equals walks the same four items in the same order, so a property added
' to the class must be added to both methods before it is copied or compared.
Namespace Define.Objects.DeviceInfoDetail.Parameter.MailReceiveSmtp
Public Class CMailReceiveSmtpAuthSetting
#Region "Define"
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
#End Region
#Region "Method"
    ''' <summary>
    ''' Each setter replaces the fresh CDefineItem that the new instance got from its field
    ''' initializer. The items are assigned without any Copy call, so whether the result shares them
    ''' with Me depends on CDefineItem.
    ''' </summary>
    Public Function Copy() As CMailReceiveSmtpAuthSetting
        Dim objTemp As New CMailReceiveSmtpAuthSetting()
        With objTemp
            .Index = Me.Index
            .Entry = Me.Entry
            .User = Me.User
            .Password = Me.Password
        End With
        Return objTemp
    End Function
    ''' <summary>
    ''' Compares item by item with CDefineItem.Equals and returns False at the first mismatch. For
    ''' example, when Index and Entry match but User differs, Password is never checked. objInfo
    ''' must not be Nothing, because the first read through With raises NullReferenceException.
    ''' </summary>
    Public Function Equals(ByVal objInfo As CMailReceiveSmtpAuthSetting) As Boolean
        With objInfo
            If Me.Index.Equals(.Index) = False Then Return False
            If Me.Entry.Equals(.Entry) = False Then Return False
            If Me.User.Equals(.User) = False Then Return False
            If Me.Password.Equals(.Password) = False Then Return False
        End With
        Return True
    End Function
#End Region
End Class
End Namespace
