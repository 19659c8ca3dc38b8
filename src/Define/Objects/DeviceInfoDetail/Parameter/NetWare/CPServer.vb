Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.NetWare

    ''' <summary>
    ''' NetWareプリントサーバーの定義
    ''' </summary>
    Public Class CPServer

        ''' <summary>
        ''' Eight CDefineItem members describe one entry, from Index through QueueScanRate.
        ''' CPServerList holds one of these.
        ''' </summary>
        Public Property Index As New CDefineItem
        Public Property Mode As New CDefineItem
        Public Property Name As New CDefineItem
        Public Property Password As New CDefineItem
        Public Property FileServer As New CDefineItem
        Public Property Tree As New CDefineItem
        Public Property Context As New CDefineItem
        Public Property QueueScanRate As New CDefineItem

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CPServer
        '------------------------------------------------------------------------------
        Public Function Copy() As CPServer

            ' One assignment per member keeps the copy in line with the property list. A new
            ' member added without an assignment keeps its New default in the copy.
            Dim objReturn As New CPServer
            With objReturn
                .Index = Me.Index.Copy()
                .Mode = Me.Mode.Copy()
                .Name = Me.Name.Copy()
                ' Password is copied with the same CDefineItem.Copy call as the other items.
                .Password = Me.Password.Copy()
                .FileServer = Me.FileServer.Copy()
                .Tree = Me.Tree.Copy()
                .Context = Me.Context.Copy()
                .QueueScanRate = Me.QueueScanRate.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
