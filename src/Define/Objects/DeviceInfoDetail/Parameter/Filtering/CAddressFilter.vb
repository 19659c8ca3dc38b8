Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.Filtering

    ''' <summary>
    ''' IPフィルタリングの許可または拒否の定義
    ''' </summary>
    Public Class CAddressFilter

        ''' <summary>
        ''' Enable and AddressRangeList together describe one filter. CFiltering holds two of these,
        ''' one as Admission and one as Rejection.
        ''' </summary>
        Public Property Enable As New CDefineItem
        Public Property AddressRangeList As New CAddressRangeList

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CAddressFilter
        '------------------------------------------------------------------------------
        Public Function Copy() As CAddressFilter

            ' The copy is built member by member. The range list therefore goes through
            ' CAddressRangeList.Copy, which in turn copies its ArraySize and its range entry.
            Dim objReturn As New CAddressFilter
            With objReturn
                .Enable = Me.Enable.Copy()
                .AddressRangeList = Me.AddressRangeList.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
