Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.Ipp

    ''' <summary>
    ''' プリンターURIの一覧の定義
    ''' </summary>
    Public Class CPrinterUriList

        ''' <summary>
        ''' ArraySize is kept beside a single CPrinterUri object, and nothing in this class relates
        ''' the two.
        ''' </summary>
        Public Property ArraySize As New CDefineItem
        Public Property PrinterUri As New CPrinterUri

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CPrinterUriList
        '------------------------------------------------------------------------------
        Public Function Copy() As CPrinterUriList

            ' Both members are copied through their own Copy methods. CIpp.Copy reaches this
            ' method through its PrinterUriList member.
            Dim objReturn As New CPrinterUriList
            With objReturn
                .ArraySize = Me.ArraySize.Copy()
                .PrinterUri = Me.PrinterUri.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
