Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.Ldap

    ''' <summary>
    ''' LDAP認証ユーザーの一覧の定義
    ''' </summary>
    Public Class CAuthenticationUserList

        ''' <summary>
        ''' The class pairs ArraySize with one CAuthenticationUser rather than a collection of them.
        ''' Nothing here keeps ArraySize in step with that single entry.
        ''' </summary>
        Public Property ArraySize As New CDefineItem
        Public Property AuthenticationUser As New CAuthenticationUser

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CAuthenticationUserList
        '------------------------------------------------------------------------------
        Public Function Copy() As CAuthenticationUserList

            ' Copy rebuilds both members through their own Copy methods, so the nested user's four
            ' items are copied as well.
            Dim objReturn As New CAuthenticationUserList
            With objReturn
                .ArraySize = Me.ArraySize.Copy()
                .AuthenticationUser = Me.AuthenticationUser.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
