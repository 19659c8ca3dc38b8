Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.NetworkFax

    ''' <summary>
    ''' ネットワークファクスの定義
    ''' </summary>
    Public Class CNetworkFaxSetting

        ''' <summary>
        ''' Type and CompressMono are flat items. SipFax is a nested CSipFax holding its own items,
        ''' and it is kept whatever Type holds.
        ''' </summary>
        Public Property Type As New CDefineItem
        Public Property CompressMono As New CDefineItem
        Public Property SipFax As New CSipFax

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CNetworkFaxSetting
        '------------------------------------------------------------------------------
        Public Function Copy() As CNetworkFaxSetting

            Dim objReturn As New CNetworkFaxSetting
            With objReturn
                .Type = Me.Type.Copy()
                .CompressMono = Me.CompressMono.Copy()
                ' CSipFax.Copy returns a new CSipFax with its IpAddress and PortNo copied, so the
                ' nested SIP settings object is not shared with the source.
                .SipFax = Me.SipFax.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
