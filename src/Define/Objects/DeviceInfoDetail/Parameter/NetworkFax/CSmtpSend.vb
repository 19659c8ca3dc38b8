Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.NetworkFax

    ''' <summary>
    ''' ネットワークファクスのSMTP送信の定義
    ''' </summary>
    Public Class CSmtpSend

        ''' <summary>
        ''' Only PortNo and TimeOut are held here, with no Enable item, unlike CSmtpReceive.
        ''' </summary>
        Public Property PortNo As New CDefineItem
        Public Property TimeOut As New CDefineItem

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CSmtpSend
        '------------------------------------------------------------------------------
        Public Function Copy() As CSmtpSend

            ' Copy builds a new object and then replaces both of its default items with copies of
            ' this object's items.
            Dim objReturn As New CSmtpSend
            With objReturn
                .PortNo = Me.PortNo.Copy()
                .TimeOut = Me.TimeOut.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
