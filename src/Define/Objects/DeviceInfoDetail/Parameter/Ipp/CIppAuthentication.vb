Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.Ipp

    ''' <summary>
    ''' IPP認証の定義
    ''' </summary>
    Public Class CIppAuthentication

        ''' <summary>
        ''' Enable, AuthenticationType, UserName, Password and Realm are five independent items. No
        ''' rule in this class links Enable to whether the other items are filled.
        ''' </summary>
        Public Property Enable As New CDefineItem
        Public Property AuthenticationType As New CDefineItem
        Public Property UserName As New CDefineItem
        Public Property Password As New CDefineItem
        Public Property Realm As New CDefineItem

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CIppAuthentication
        '------------------------------------------------------------------------------
        Public Function Copy() As CIppAuthentication

            ' Each assignment reads an item from Me and calls its Copy. A member set to Nothing
            ' stops the copy with a NullReferenceException before Return is reached.
            Dim objReturn As New CIppAuthentication
            With objReturn
                .Enable = Me.Enable.Copy()
                .AuthenticationType = Me.AuthenticationType.Copy()
                .UserName = Me.UserName.Copy()
                ' Password is copied with the same call as the other items, with no special
                ' handling.
                .Password = Me.Password.Copy()
                .Realm = Me.Realm.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
