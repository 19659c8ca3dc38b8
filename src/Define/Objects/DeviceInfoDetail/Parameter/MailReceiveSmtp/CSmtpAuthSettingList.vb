' Pairs an ArraySize item with one CSmtpAuthSetting. The setting is copied through its own Copy
' and compared through its own Equals, while ArraySize is assigned as is and checked first.
Namespace Define.Objects.DeviceInfoDetail.Parameter.MailReceiveSmtp
Public Class CSmtpAuthSettingList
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
    Public Function Copy() As CSmtpAuthSettingList
        Dim objTemp As New CSmtpAuthSettingList()
        With objTemp
            .ArraySize = Me.ArraySize
            ' Copy gives the new list a separate CSmtpAuthSetting object, so replacing one of its
            ' properties on either side leaves the other list's setting unchanged.
            .SmtpAuthSetting = Me.SmtpAuthSetting.Copy()
        End With
        Return objTemp
    End Function
    ''' <summary>
    ''' Returns False at the first difference, checking ArraySize before the setting's five items.
    ''' Nothing as objInfo raises NullReferenceException.
    ''' </summary>
    Public Function Equals(ByVal objInfo As CSmtpAuthSettingList) As Boolean
        With objInfo
            If Me.ArraySize.Equals(.ArraySize) = False Then Return False
            If Me.SmtpAuthSetting.Equals(.SmtpAuthSetting) = False Then Return False
        End With
        Return True
    End Function
#End Region
End Class
End Namespace
