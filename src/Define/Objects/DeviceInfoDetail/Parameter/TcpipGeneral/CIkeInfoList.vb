Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral

    ''' <summary>
    ''' IKE情報の一覧の定義
    ''' </summary>
    Public Class CIkeInfoList

        ''' <summary>
        ''' This holds one CIkeInfo, not a collection, next to an ArraySize item. Any link between
        ''' the two is kept outside this class.
        ''' </summary>
        Public Property ArraySize As New CDefineItem
        Public Property IkeInfo As New CIkeInfo

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CIkeInfoList
        '------------------------------------------------------------------------------
        Public Function Copy() As CIkeInfoList

            Dim objReturn As New CIkeInfoList
            With objReturn
                .ArraySize = Me.ArraySize.Copy()
                ' This delegates to CIkeInfo.Copy, which returns a new CIkeInfo with its four
                ' items copied, so the new list shares no CIkeInfo instance with the source.
                .IkeInfo = Me.IkeInfo.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
