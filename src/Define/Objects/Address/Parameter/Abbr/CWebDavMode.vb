Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.Abbr

    ''' <summary>
    ''' WebDAV送信先の定義
    ''' </summary>
    Public Class CWebDavMode

        ''' <summary>
        ''' Each setting is a CDefineItem, which holds the constraints for the field rather than the
        ''' field's value. New instances are created per object.
        ''' </summary>
        Public Property Address As New CDefineItem
        Public Property Folder As New CDefineItem
        Public Property User As New CDefineItem
        ''' <summary>
        ''' The password entry is held the same way as the other fields, as a constraint definition
        ''' with no special handling here.
        ''' </summary>
        Public Property Password As New CDefineItem
        Public Property PortNo As New CDefineItem
        Public Property Proxy As New CDefineItem
        Public Property Ssl As New CDefineItem

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CWebDavMode
        '------------------------------------------------------------------------------
        Public Function Copy() As CWebDavMode

            ' Builds a fresh object, then overwrites each of its seven members with a copy of the
            ' matching member.
            Dim objReturn As New CWebDavMode
            With objReturn
                ' Per-item Copy gives the clone its own lists and values, so changes to the copy
                ' do not reach this object.
                .Address = Me.Address.Copy()
                .Folder = Me.Folder.Copy()
                .User = Me.User.Copy()
                .Password = Me.Password.Copy()
                .PortNo = Me.PortNo.Copy()
                .Proxy = Me.Proxy.Copy()
                .Ssl = Me.Ssl.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
