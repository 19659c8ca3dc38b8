Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.Scan

    ''' <summary>
    ''' ファイル名の接尾辞の一覧の定義
    ''' </summary>
    Public Class CSuffixInfoList

        ''' <summary>
        ''' Definition item for the entry count; Ipp.Valids uses the same ArraySize shape to check a
        ''' list's Count as text.
        ''' </summary>
        Public Property ArraySize As New CDefineItem
        ''' <summary>
        ''' A single CSuffixInfo held next to ArraySize, not a collection of entries.
        ''' </summary>
        Public Property SuffixInfo As New CSuffixInfo

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CSuffixInfoList
        '------------------------------------------------------------------------------
        Public Function Copy() As CSuffixInfoList

            Dim objReturn As New CSuffixInfoList
            With objReturn
                .ArraySize = Me.ArraySize.Copy()
                ' CSuffixInfo.Copy builds a new CSuffixInfo, so the copied list does not share its
                ' element definition with this one.
                .SuffixInfo = Me.SuffixInfo.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
