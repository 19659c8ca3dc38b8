Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.Scan

    ''' <summary>
    ''' 件名の定義
    ''' </summary>
    Public Class CSubjectInfo

        ''' <summary>
        ''' All three items start as new CDefineItem instances, so Copy needs no null checks;
        ''' setting any of them to Nothing makes Copy throw.
        ''' </summary>
        Public Property SubjectNo As New CDefineItem
        Public Property Entry As New CDefineItem
        Public Property SubjectTitle As New CDefineItem

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CSubjectInfo
        '------------------------------------------------------------------------------
        Public Function Copy() As CSubjectInfo

            Dim objReturn As New CSubjectInfo
            With objReturn
                ' Each item is copied separately through CDefineItem.Copy; the three assignments
                ' are independent, so their order does not matter.
                .SubjectNo = Me.SubjectNo.Copy()
                .Entry = Me.Entry.Copy()
                .SubjectTitle = Me.SubjectTitle.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
