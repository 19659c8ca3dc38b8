Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.Filtering

    ''' <summary>
    ''' IPアドレス範囲の一覧の定義
    ''' </summary>
    Public Class CAddressRangeList

        ''' <summary>
        ''' ArraySize sits beside a single AddressRange object, not a collection. Nothing in this
        ''' class ties the value of ArraySize to how many ranges exist.
        ''' </summary>
        Public Property ArraySize As New CDefineItem
        Public Property AddressRange As New CAddressRange

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CAddressRangeList
        '------------------------------------------------------------------------------
        Public Function Copy() As CAddressRangeList

            ' Copy duplicates ArraySize and the one AddressRange independently, each through its
            ' own Copy method.
            Dim objReturn As New CAddressRangeList
            With objReturn
                .ArraySize = Me.ArraySize.Copy()
                .AddressRange = Me.AddressRange.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
