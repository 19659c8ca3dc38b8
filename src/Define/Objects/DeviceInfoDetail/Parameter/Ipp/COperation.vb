Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.Ipp

    ''' <summary>
    ''' IPP操作の定義
    ''' </summary>
    Public Class COperation

        ''' <summary>
        ''' Index, Type and Enable describe one entry. COperationList holds a single COperation next
        ''' to its ArraySize.
        ''' </summary>
        Public Property Index As New CDefineItem
        Public Property Type As New CDefineItem
        Public Property Enable As New CDefineItem

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：COperation
        '------------------------------------------------------------------------------
        Public Function Copy() As COperation

            ' The new object starts with three default items. The With block then replaces them
            ' with copies of this entry's items.
            Dim objReturn As New COperation
            With objReturn
                .Index = Me.Index.Copy()
                .Type = Me.Type.Copy()
                .Enable = Me.Enable.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
