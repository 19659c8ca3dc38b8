Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail

    ''' <summary>
    ''' FTPクライアントの定義
    ''' </summary>
    Public Class CFtpClient

        ''' <summary>
        ''' Each item property starts as its own New CDefineItem, so a freshly built object never
        ''' shares an item with another object.
        ''' </summary>
        Public Property Enable As New CDefineItem
        Public Property PortNo As New CDefineItem
        Public Property TimeOut As New CDefineItem
        Public Property Proxy As New Parameter.FtpClient.CProxy

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CFtpClient
        '------------------------------------------------------------------------------
        Public Function Copy() As CFtpClient

            Dim objReturn As New CFtpClient
            With objReturn
                ' Each member is replaced by the result of its own Copy rather than the reference
                ' held by Me. If any member has been set to Nothing, calling Copy on it raises a
                ' NullReferenceException.
                .Enable = Me.Enable.Copy()
                .PortNo = Me.PortNo.Copy()
                .TimeOut = Me.TimeOut.Copy()
                ' Proxy is a nested CProxy, so its Copy in turn copies ServerAddress and PortNo
                ' item by item.
                .Proxy = Me.Proxy.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
