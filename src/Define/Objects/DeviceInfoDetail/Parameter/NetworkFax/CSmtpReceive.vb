Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.NetworkFax

    ''' <summary>
    ''' ネットワークファクスのSMTP受信の定義
    ''' </summary>
    Public Class CSmtpReceive

        ''' <summary>
        ''' Enable, PortNo and TimeOut are three CDefineItem members. Unlike CSmtpSend, this class
        ''' includes an Enable item.
        ''' </summary>
        Public Property Enable As New CDefineItem
        Public Property PortNo As New CDefineItem
        Public Property TimeOut As New CDefineItem

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CSmtpReceive
        '------------------------------------------------------------------------------
        Public Function Copy() As CSmtpReceive

            ' Each item in the new object is replaced by the result of its own Copy. A member set
            ' to Nothing on Me makes that call raise a NullReferenceException.
            Dim objReturn As New CSmtpReceive
            With objReturn
                .Enable = Me.Enable.Copy()
                .PortNo = Me.PortNo.Copy()
                .TimeOut = Me.TimeOut.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
