Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.Fax

    ''' <summary>
    ''' ファクス通信レポートの定義
    ''' </summary>
    Public Class CReport

        ''' <summary>
        ''' All eleven members are flat CDefineItem values with no nested types, so copying this
        ''' class never recurses beyond CDefineItem.Copy.
        ''' </summary>
        Public Property Result As New CDefineItem
        Public Property ShowSendResult As New CDefineItem
        Public Property CommunicationList As New CDefineItem
        Public Property Broadcast As New CDefineItem
        Public Property Sequential As New CDefineItem
        Public Property TimerReserve As New CDefineItem
        Public Property Confidential As New CDefineItem
        Public Property Board As New CDefineItem
        Public Property RelayAccept As New CDefineItem
        Public Property RelayResult As New CDefineItem
        ''' <summary>
        ''' PcFaxError is the last declared item and is copied last. A new property added here must
        ''' also get its own line in Copy, or the copy keeps the fresh item from the initializer
        ''' instead of the source's value.
        ''' </summary>
        Public Property PcFaxError As New CDefineItem

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CReport
        '------------------------------------------------------------------------------
        Public Function Copy() As CReport

            Dim objReturn As New CReport
            ' The eleven assignments do not depend on one another, so their order only mirrors the
            ' declarations. A Nothing member aborts the copy at its line with a
            ' NullReferenceException.
            With objReturn
                .Result = Me.Result.Copy()
                .ShowSendResult = Me.ShowSendResult.Copy()
                .CommunicationList = Me.CommunicationList.Copy()
                .Broadcast = Me.Broadcast.Copy()
                .Sequential = Me.Sequential.Copy()
                .TimerReserve = Me.TimerReserve.Copy()
                .Confidential = Me.Confidential.Copy()
                .Board = Me.Board.Copy()
                .RelayAccept = Me.RelayAccept.Copy()
                .RelayResult = Me.RelayResult.Copy()
                .PcFaxError = Me.PcFaxError.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
