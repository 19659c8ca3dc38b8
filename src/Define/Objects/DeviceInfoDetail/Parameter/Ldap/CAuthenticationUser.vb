Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.Ldap

    ''' <summary>
    ''' LDAP認証ユーザーの定義
    ''' </summary>
    Public Class CAuthenticationUser

        ''' <summary>
        ''' Index, User, Password and DomainName are four CDefineItem members.
        ''' CAuthenticationUserList holds one of these beside its ArraySize.
        ''' </summary>
        Public Property Index As New CDefineItem
        Public Property User As New CDefineItem
        Public Property Password As New CDefineItem
        Public Property DomainName As New CDefineItem

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CAuthenticationUser
        '------------------------------------------------------------------------------
        Public Function Copy() As CAuthenticationUser

            ' All four items are copied the same way, and Password gets no separate treatment. Any
            ' member left as Nothing makes its Copy call raise a NullReferenceException.
            Dim objReturn As New CAuthenticationUser
            With objReturn
                .Index = Me.Index.Copy()
                .User = Me.User.Copy()
                .Password = Me.Password.Copy()
                .DomainName = Me.DomainName.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
