Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.Filtering

    ''' <summary>
    ''' IPアドレス範囲の定義
    ''' </summary>
    Public Class CAddressRange

        ''' <summary>
        ''' Index, StartAddress and EndAddress are all CDefineItem. Nothing in this class compares
        ''' StartAddress with EndAddress or checks their order.
        ''' </summary>
        Public Property Index As New CDefineItem
        Public Property StartAddress As New CDefineItem
        Public Property EndAddress As New CDefineItem

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CAddressRange
        '------------------------------------------------------------------------------
        Public Function Copy() As CAddressRange

            ' Each of the three items goes through its own Copy. The result holds whatever those
            ' calls return rather than the source's item references.
            Dim objReturn As New CAddressRange
            With objReturn
                .Index = Me.Index.Copy()
                .StartAddress = Me.StartAddress.Copy()
                .EndAddress = Me.EndAddress.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
