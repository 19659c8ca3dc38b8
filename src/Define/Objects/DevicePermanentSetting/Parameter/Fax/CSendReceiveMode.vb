Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.Fax

    ''' <summary>
    ''' ファクス送受信の定義
    ''' </summary>
    Public Class CSendReceiveMode

        ''' <summary>
        ''' Fourteen flat CDefineItem settings come first. They are followed by two nested types,
        ''' CPaperSelect and CBoxError, which have their own Copy methods.
        ''' </summary>
        Public Property SendMode As New CDefineItem
        Public Property ReceiveMode As New CDefineItem
        Public Property AddressCheckDisplay As New CDefineItem
        Public Property ProhibitMultiSend As New CDefineItem
        Public Property DeleteAfterPolling As New CDefineItem
        Public Property Refuse As New CDefineItem
        Public Property Copies As New CDefineItem
        Public Property DuplexPrint As New CDefineItem
        Public Property PageSplit As New CDefineItem
        Public Property MinimumMagnification As New CDefineItem
        Public Property InchPaper As New CDefineItem
        Public Property FeedTray As New CDefineItem
        Public Property OutputTray As New CDefineItem
        Public Property PowerSave As New CDefineItem
        ''' <summary>
        ''' PaperSelect and BoxError are created as new objects at construction. A default
        ''' CSendReceiveMode therefore already has both nested groups, each with its own default
        ''' items.
        ''' </summary>
        Public Property PaperSelect As New CPaperSelect
        Public Property BoxError As New CBoxError

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CSendReceiveMode
        '------------------------------------------------------------------------------
        Public Function Copy() As CSendReceiveMode

            Dim objReturn As New CSendReceiveMode
            ' Each of the sixteen properties gets a line below. Because objReturn starts with
            ' initializer-made defaults, a property missing from this block would silently keep
            ' its default in the copy instead of the source's value.
            With objReturn
                .SendMode = Me.SendMode.Copy()
                .ReceiveMode = Me.ReceiveMode.Copy()
                .AddressCheckDisplay = Me.AddressCheckDisplay.Copy()
                .ProhibitMultiSend = Me.ProhibitMultiSend.Copy()
                .DeleteAfterPolling = Me.DeleteAfterPolling.Copy()
                .Refuse = Me.Refuse.Copy()
                .Copies = Me.Copies.Copy()
                .DuplexPrint = Me.DuplexPrint.Copy()
                .PageSplit = Me.PageSplit.Copy()
                .MinimumMagnification = Me.MinimumMagnification.Copy()
                .InchPaper = Me.InchPaper.Copy()
                .FeedTray = Me.FeedTray.Copy()
                .OutputTray = Me.OutputTray.Copy()
                .PowerSave = Me.PowerSave.Copy()
                ' These two calls recurse into CPaperSelect.Copy and CBoxError.Copy, and each
                ' builds a new nested object. The copy and the source therefore never share a
                ' PaperSelect or BoxError instance.
                .PaperSelect = Me.PaperSelect.Copy()
                .BoxError = Me.BoxError.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
