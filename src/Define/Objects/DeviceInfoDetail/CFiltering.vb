Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail

    ''' <summary>
    ''' IPフィルタリング（許可・拒否）の定義
    ''' </summary>
    Public Class CFiltering

        ''' <summary>
        ''' Admission and Rejection are both CAddressFilter, so each carries its own Enable item and
        ''' address range list. The auto-property initializer gives every new CFiltering separate
        ''' instances, so neither starts as Nothing.
        ''' </summary>
        Public Property Admission As New Parameter.Filtering.CAddressFilter
        Public Property Rejection As New Parameter.Filtering.CAddressFilter

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CFiltering
        '------------------------------------------------------------------------------
        Public Function Copy() As CFiltering

            ' Constructing the result first fills it with fresh default filters. The assignments
            ' below then replace those defaults with the results of this object's filter Copy
            ' calls.
            Dim objReturn As New CFiltering
            With objReturn
                .Admission = Me.Admission.Copy()
                .Rejection = Me.Rejection.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
