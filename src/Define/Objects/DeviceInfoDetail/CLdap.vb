Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail

    ''' <summary>
    ''' LDAPの定義
    ''' </summary>
    Public Class CLdap

        Public Property Enable As New CDefineItem
        Public Property DefaultServer As New CDefineItem
        ''' <summary>
        ''' ServerList is a nested Parameter.Ldap.CServerList object, and only its Copy method is
        ''' relied on here.
        ''' </summary>
        Public Property ServerList As New Parameter.Ldap.CServerList

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CLdap
        '------------------------------------------------------------------------------
        Public Function Copy() As CLdap

            ' The three assignments are independent of one another, so their order does not affect
            ' the result. Each one assumes the source member is not Nothing.
            Dim objReturn As New CLdap
            With objReturn
                .Enable = Me.Enable.Copy()
                .DefaultServer = Me.DefaultServer.Copy()
                .ServerList = Me.ServerList.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
