Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.NetworkFax

    ''' <summary>
    ''' SIPアダプターの定義
    ''' </summary>
    Public Class CSipFax

        ''' <summary>
        ''' IpAddress and PortNo are plain CDefineItem values. No address format or port range is
        ''' checked in this class.
        ''' </summary>
        Public Property IpAddress As New CDefineItem
        Public Property PortNo As New CDefineItem

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CSipFax
        '------------------------------------------------------------------------------
        Public Function Copy() As CSipFax

            Dim objReturn As New CSipFax
            ' CNetworkFaxSetting.Copy relies on this method to duplicate its SipFax. Both items
            ' must therefore be non-Nothing for that outer copy to succeed.
            With objReturn
                .IpAddress = Me.IpAddress.Copy()
                .PortNo = Me.PortNo.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
