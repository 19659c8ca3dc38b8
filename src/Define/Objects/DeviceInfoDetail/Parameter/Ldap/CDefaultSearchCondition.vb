Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.Ldap

    ''' <summary>
    ''' LDAP検索の既定条件の定義
    ''' </summary>
    Public Class CDefaultSearchCondition

        ''' <summary>
        ''' Eight CDefineItem members make up the condition, one per search field from Name through
        ''' OrganizationUnit. Each is created New, so a default instance has all eight.
        ''' </summary>
        Public Property Name As New CDefineItem
        Public Property MailAddress As New CDefineItem
        Public Property FaxNo As New CDefineItem
        Public Property LastName As New CDefineItem
        Public Property FirstName As New CDefineItem
        Public Property CityName As New CDefineItem
        Public Property Organization As New CDefineItem
        Public Property OrganizationUnit As New CDefineItem

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CDefaultSearchCondition
        '------------------------------------------------------------------------------
        Public Function Copy() As CDefaultSearchCondition

            ' The With block has one assignment per member. A field added to the class needs an
            ' assignment here too, or the copy keeps the default item from New.
            Dim objReturn As New CDefaultSearchCondition
            With objReturn
                .Name = Me.Name.Copy()
                .MailAddress = Me.MailAddress.Copy()
                .FaxNo = Me.FaxNo.Copy()
                .LastName = Me.LastName.Copy()
                .FirstName = Me.FirstName.Copy()
                .CityName = Me.CityName.Copy()
                .Organization = Me.Organization.Copy()
                ' OrganizationUnit is the last of the eight. The assignments do not depend on each
                ' other, so their order is free.
                .OrganizationUnit = Me.OrganizationUnit.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
