Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.Ipp

    ''' <summary>
    ''' IPP操作の一覧の定義
    ''' </summary>
    Public Class COperationList

        ''' <summary>
        ''' ArraySize and Operation are separate members, and the class holds only one COperation.
        ''' Nothing here checks ArraySize against that entry.
        ''' </summary>
        Public Property ArraySize As New CDefineItem
        Public Property Operation As New COperation

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：COperationList
        '------------------------------------------------------------------------------
        Public Function Copy() As COperationList

            ' The copy duplicates both members through their own Copy methods, in no required
            ' order.
            Dim objReturn As New COperationList
            With objReturn
                .ArraySize = Me.ArraySize.Copy()
                .Operation = Me.Operation.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
