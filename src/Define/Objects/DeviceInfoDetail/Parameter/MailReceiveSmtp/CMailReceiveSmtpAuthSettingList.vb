' Pairs an ArraySize item with a single CMailReceiveSmtpAuthSetting and copies or compares both.
' Copy goes one level deeper than the item classes do: it duplicates the nested setting through
' that setting's own Copy, while it assigns ArraySize as is.
Namespace Define.Objects.DeviceInfoDetail.Parameter.MailReceiveSmtp
Public Class CMailReceiveSmtpAuthSettingList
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

    Private myMailReceiveSmtpAuthSetting As New CMailReceiveSmtpAuthSetting
    Public Property MailReceiveSmtpAuthSetting() As CMailReceiveSmtpAuthSetting
        Get
            Return myMailReceiveSmtpAuthSetting
        End Get
        Set(ByVal value As CMailReceiveSmtpAuthSetting)
            myMailReceiveSmtpAuthSetting = value
        End Set
    End Property
#End Region
#Region "Method"
    Public Function Copy() As CMailReceiveSmtpAuthSettingList
        Dim objTemp As New CMailReceiveSmtpAuthSettingList()
        With objTemp
            .ArraySize = Me.ArraySize
            ' The new list gets a separate CMailReceiveSmtpAuthSetting from Copy, so replacing a
            ' property of the copy's setting leaves this object's setting in place.
            .MailReceiveSmtpAuthSetting = Me.MailReceiveSmtpAuthSetting.Copy()
        End With
        Return objTemp
    End Function
    ''' <summary>
    ''' Checks ArraySize first, then the nested setting through its own Equals, which compares its
    ''' four items. A Nothing objInfo raises NullReferenceException.
    ''' </summary>
    Public Function Equals(ByVal objInfo As CMailReceiveSmtpAuthSettingList) As Boolean
        With objInfo
            If Me.ArraySize.Equals(.ArraySize) = False Then Return False
            If Me.MailReceiveSmtpAuthSetting.Equals(.MailReceiveSmtpAuthSetting) = False Then Return False
        End With
        Return True
    End Function
#End Region
End Class
End Namespace
