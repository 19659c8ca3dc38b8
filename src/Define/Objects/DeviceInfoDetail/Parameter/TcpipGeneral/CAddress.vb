Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral

    ''' <summary>
    ''' IPv4アドレスの定義
    ''' </summary>
    Public Class CAddress

        ''' <summary>
        ''' The class holds four plain items plus a nested CAutoConfigList. No code in this class
        ''' makes IpAddress, Subnetmask or Gateway depend on IpDefinitionMethod.
        ''' </summary>
        Public Property IpDefinitionMethod As New CDefineItem
        Public Property IpAddress As New CDefineItem
        Public Property Subnetmask As New CDefineItem
        Public Property Gateway As New CDefineItem
        Public Property AutoConfigList As New CAutoConfigList

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CAddress
        '------------------------------------------------------------------------------
        Public Function Copy() As CAddress

            ' Every member is replaced by the result of its own Copy. The nested AutoConfigList
            ' therefore goes through CAutoConfigList.Copy rather than being assigned by reference.
            Dim objReturn As New CAddress
            With objReturn
                .IpDefinitionMethod = Me.IpDefinitionMethod.Copy()
                .IpAddress = Me.IpAddress.Copy()
                .Subnetmask = Me.Subnetmask.Copy()
                .Gateway = Me.Gateway.Copy()
                ' AutoConfigList is the only nested object here, and its own Copy decides how its
                ' contents are duplicated.
                .AutoConfigList = Me.AutoConfigList.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
