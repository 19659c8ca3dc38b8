Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.Scan

    ''' <summary>
    ''' 件名の一覧の定義
    ''' </summary>
    Public Class CSubjectInfoList

        ''' <summary>
        ''' Definition item for the entry count; Ipp.Valids uses the same ArraySize shape to check a
        ''' list's Count as text.
        ''' </summary>
        Public Property ArraySize As New CDefineItem
        ''' <summary>
        ''' A single CSubjectInfo held next to ArraySize, not a collection of entries.
        ''' </summary>
        Public Property SubjectInfo As New CSubjectInfo

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CSubjectInfoList
        '------------------------------------------------------------------------------
        Public Function Copy() As CSubjectInfoList

            Dim objReturn As New CSubjectInfoList
            With objReturn
                .ArraySize = Me.ArraySize.Copy()
                ' CSubjectInfo.Copy builds a new CSubjectInfo, so the copy does not share its
                ' element definition with the original.
                .SubjectInfo = Me.SubjectInfo.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
