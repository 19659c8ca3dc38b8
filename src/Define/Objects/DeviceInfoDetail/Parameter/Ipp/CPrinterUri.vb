Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.Ipp

    ''' <summary>
    ''' プリンターURIの定義
    ''' </summary>
    Public Class CPrinterUri

        ''' <summary>
        ''' Uri is the only member, so Copy needs just one assignment. Any member added later needs
        ''' its own line in the With block.
        ''' </summary>
        Public Property Uri As New CDefineItem

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CPrinterUri
        '------------------------------------------------------------------------------
        Public Function Copy() As CPrinterUri

            ' The result starts with a default Uri item, which is then replaced by the copy of
            ' this object's item.
            Dim objReturn As New CPrinterUri
            With objReturn
                .Uri = Me.Uri.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
