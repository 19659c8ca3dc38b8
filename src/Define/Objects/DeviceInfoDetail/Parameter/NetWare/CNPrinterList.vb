Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.NetWare

    ''' <summary>
    ''' NetWareリモートプリンターの一覧の定義
    ''' </summary>
    Public Class CNPrinterList

        ''' <summary>
        ''' ArraySize and NPrinter are independent members. This class holds one CNPrinter, not a
        ''' list of them.
        ''' </summary>
        Public Property ArraySize As New CDefineItem
        Public Property NPrinter As New CNPrinter

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CNPrinterList
        '------------------------------------------------------------------------------
        Public Function Copy() As CNPrinterList

            ' Both members go through their own Copy, so copying the list also copies the nested
            ' entry's Index, Name and Number.
            Dim objReturn As New CNPrinterList
            With objReturn
                .ArraySize = Me.ArraySize.Copy()
                .NPrinter = Me.NPrinter.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
