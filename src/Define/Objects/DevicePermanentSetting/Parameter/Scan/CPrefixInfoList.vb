Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.Scan

    ''' <summary>
    ''' ファイル名の接頭辞の一覧の定義
    ''' </summary>
    Public Class CPrefixInfoList

        ''' <summary>
        ''' Definition item for the entry count; in the same list shape in Ipp.Valids, a list's
        ''' Count is checked as text against its ArraySize item.
        ''' </summary>
        Public Property ArraySize As New CDefineItem
        ''' <summary>
        ''' A single CPrefixInfo held next to ArraySize, not a collection of entries.
        ''' </summary>
        Public Property PrefixInfo As New CPrefixInfo

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CPrefixInfoList
        '------------------------------------------------------------------------------
        Public Function Copy() As CPrefixInfoList

            Dim objReturn As New CPrefixInfoList
            With objReturn
                .ArraySize = Me.ArraySize.Copy()
                ' CPrefixInfo.Copy builds a new CPrefixInfo, so the copied list never shares its
                ' element definition with this one.
                .PrefixInfo = Me.PrefixInfo.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
