Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.ReferLicence

    ''' <summary>
    ''' 参照許可グループの一覧の定義
    ''' </summary>
    Public Class CReferLicenceGroupList

        ''' <summary>
        ''' ArraySize sits beside one CReferLicenceGroup object, not an array. This class neither
        ''' reads ArraySize nor limits how the group is used.
        ''' </summary>
        Public Property ArraySize As New CDefineItem
        Public Property ReferLicenceGroup As New CReferLicenceGroup

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CReferLicenceGroupList
        '------------------------------------------------------------------------------
        Public Function Copy() As CReferLicenceGroupList

            Dim objReturn As New CReferLicenceGroupList
            With objReturn
                .ArraySize = Me.ArraySize.Copy()
                ' A new CReferLicenceGroup comes back from its Copy, so reassigning properties on
                ' the copied list's group does not reach the source list's group object.
                .ReferLicenceGroup = Me.ReferLicenceGroup.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
