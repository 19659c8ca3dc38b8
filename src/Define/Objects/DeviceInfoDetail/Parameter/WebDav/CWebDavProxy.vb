' Holds the WebDAV proxy settings: server address, port, user name and password, each a
' CDefineItem. Copy assigns all four items directly to a new instance, and Equals compares them in
' declaration order, stopping at the first difference.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.WebDav

    ''' <summary>
    ''' WebDAVプロキシクラス
    ''' </summary>
    ''' <remarks>
    ''' 【対象サービス】
    ''' net
    ''' </remarks>
    Public Class CWebDavProxy
        ''' <summary>
        ''' プロキシアドレス
        ''' </summary>
        Public Property ServerAddress As CDefineItem
        ''' <summary>
        ''' プロキシポート番号
        ''' </summary>
        Public Property PortNo As CDefineItem
        ''' <summary>
        ''' ユーザー名
        ''' </summary>
        Public Property UserName As CDefineItem
        ''' <summary>
        ''' パスワード
        ''' </summary>
        Public Property Password As CDefineItem

        ''' <summary>
        ''' All four items start as new CDefineItem values, so Equals can call Equals on each one
        ''' without a Nothing check.
        ''' </summary>
        Public Sub New()
            Me.ServerAddress = New CDefineItem
            Me.PortNo = New CDefineItem
            Me.UserName = New CDefineItem
            Me.Password = New CDefineItem
        End Sub
        ''' <summary>
        ''' The constructor's fresh items are replaced by the source's items, and no per-item Copy
        ''' is called.
        ''' </summary>
        Public Function Copy() As CWebDavProxy

            Dim objChildClass As New CWebDavProxy()
            With objChildClass
                .ServerAddress = Me.ServerAddress
                .PortNo = Me.PortNo
                .UserName = Me.UserName
                .Password = Me.Password
            End With
            Return objChildClass
        End Function

        ''' <summary>
        ''' Stops at the first differing item, from ServerAddress through Password, so a
        ''' password-only difference is found by the last check. objInfo must not be Nothing.
        ''' </summary>
        Public Function Equals(ByVal objInfo As CWebDavProxy) As Boolean
            With objInfo
                If Not Me.ServerAddress.Equals(.ServerAddress) Then
                    Return False
                End If
                If Not Me.PortNo.Equals(.PortNo) Then
                    Return False
                End If
                If Not Me.UserName.Equals(.UserName) Then
                    Return False
                End If
                If Not Me.Password.Equals(.Password) Then
                    Return False
                End If
            End With
            Return True
        End Function

    End Class
End Namespace
