Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.NetWare

    ''' <summary>
    ''' NetWareリモートプリンターの定義
    ''' </summary>
    Public Class CNPrinter

        ''' <summary>
        ''' Index, Name and Number are three items describing one entry. CNPrinterList keeps a
        ''' single CNPrinter next to its ArraySize.
        ''' </summary>
        Public Property Index As New CDefineItem
        Public Property Name As New CDefineItem
        Public Property Number As New CDefineItem

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CNPrinter
        '------------------------------------------------------------------------------
        Public Function Copy() As CNPrinter

            ' The result is a new CNPrinter whose three members are whatever each item's Copy call
            ' returns.
            Dim objReturn As New CNPrinter
            With objReturn
                .Index = Me.Index.Copy()
                .Name = Me.Name.Copy()
                .Number = Me.Number.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
