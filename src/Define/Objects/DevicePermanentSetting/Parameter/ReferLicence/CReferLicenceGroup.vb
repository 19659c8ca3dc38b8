Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.ReferLicence

    ''' <summary>
    ''' 参照許可グループの定義
    ''' </summary>
    Public Class CReferLicenceGroup

        ''' <summary>
        ''' ReferGroupNo, ReferGroupName and ReferPossibleLevel are all plain items. The class
        ''' enforces neither a unique number nor a range for the level.
        ''' </summary>
        Public Property ReferGroupNo As New CDefineItem
        Public Property ReferGroupName As New CDefineItem
        Public Property ReferPossibleLevel As New CDefineItem

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CReferLicenceGroup
        '------------------------------------------------------------------------------
        Public Function Copy() As CReferLicenceGroup

            Dim objReturn As New CReferLicenceGroup
            ' CReferLicenceGroupList.Copy calls this method for its single group. Each of the
            ' three items must be non-Nothing, or the list copy also fails with a
            ' NullReferenceException.
            With objReturn
                .ReferGroupNo = Me.ReferGroupNo.Copy()
                .ReferGroupName = Me.ReferGroupName.Copy()
                .ReferPossibleLevel = Me.ReferPossibleLevel.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
