Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.System

    ''' <summary>
    ''' 管理者連絡先の定義
    ''' </summary>
    Public Class CUserContact

        ''' <summary>
        ''' Contact, Name, Location and InternalNumber are four independent CDefineItem members.
        ''' Each is created New, so a default instance has none set to Nothing.
        ''' </summary>
        Public Property Contact As New CDefineItem
        Public Property Name As New CDefineItem
        Public Property Location As New CDefineItem
        Public Property InternalNumber As New CDefineItem

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CUserContact
        '------------------------------------------------------------------------------
        Public Function Copy() As CUserContact

            ' The copy replaces all four default items with copies of this object's items. A
            ' member added later needs its own assignment here.
            Dim objReturn As New CUserContact
            With objReturn
                .Contact = Me.Contact.Copy()
                .Name = Me.Name.Copy()
                .Location = Me.Location.Copy()
                .InternalNumber = Me.InternalNumber.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
