Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.Fax

    ''' <summary>
    ''' 受信用紙の定義
    ''' </summary>
    Public Class CPaperSelect

        ''' <summary>
        ''' SizeCode and TypeInfo are stored as separate items. The class does not check that a size
        ''' and a type go together.
        ''' </summary>
        Public Property SizeCode As New CDefineItem
        Public Property TypeInfo As New CDefineItem

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CPaperSelect
        '------------------------------------------------------------------------------
        Public Function Copy() As CPaperSelect

            Dim objReturn As New CPaperSelect
            ' Copy returns a new CPaperSelect, so CSendReceiveMode.Copy, which calls it, gets its
            ' own PaperSelect object rather than the source's.
            With objReturn
                .SizeCode = Me.SizeCode.Copy()
                .TypeInfo = Me.TypeInfo.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
