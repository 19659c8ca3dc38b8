' Holds the IPsec and IPv6 address parameters of the TCP/IP settings. CTcpipIpsec combines an
' Enable item with three nested objects, among them the CIpsecSa tree. Its Copy and Equals pass
' down to each nested object's own Copy and Equals. CTcpipIpv6Address has the same five fields and
' logic as CIpv6Address but is a separate type.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral
    ''' <summary>
    ''' Tcpip-Ipsec情報クラス
    ''' </summary>
    ''' <remarks>
    ''' 【対象サービス】
    ''' net
    ''' </remarks>
    Public Class CTcpipIpsec

        ''' <summary>
        ''' All four fields start out non-Nothing. Copy and Equals call methods on Ike, IpsecSa and
        ''' CorrespondencePartAddress without checking for Nothing.
        ''' </summary>
        Public Sub New()
            Me.Enable = New CDefineItem
            Me.Ike = New Cike
            Me.IpsecSa = New CIpsecSa
            Me.CorrespondencePartAddress = New CCorrespondencePartAddress
        End Sub
        ''' <summary>
        ''' Enable
        ''' </summary>
        Public Property Enable As CDefineItem
        ''' <summary>
        ''' IKE
        ''' </summary>
        Public Property Ike As Cike
        ''' <summary>
        ''' IPsec SA
        ''' </summary>
        Public Property IpsecSa As CIpsecSa
        ''' <summary>
        ''' 通信相手アドレス
        ''' </summary>
        Public Property CorrespondencePartAddress As CCorrespondencePartAddress

        ''' <summary>
        ''' コピー処理
        ''' </summary>
        ''' <returns>コピーされたオブジェクト</returns>
        Public Function Copy() As CTcpipIpsec

            Dim objChildClass As New CTcpipIpsec()

            With objChildClass

                ' Enable is assigned directly, but the three nested objects are copied through
                ' their own Copy methods. For IpsecSa, that chain reaches down to a new
                ' CIpsecSaInfo row.
                .Enable = Me.Enable
                .Ike = Me.Ike.Copy()
                .IpsecSa = Me.IpsecSa.Copy()
                .CorrespondencePartAddress = Me.CorrespondencePartAddress.Copy()

            End With
            Return objChildClass
        End Function

        ''' <summary>
        ''' 比較処理。<BR/>
        ''' 全てのプロパティ値が比較対象のCTcpipIpsecオブジェクトと一致しているかチェックする。
        ''' </summary>
        ''' <returns>True:すべてのプロパティ値が一致している場合
        ''' False:以外</returns>
        Public Function Equals(ByVal objInfo As CTcpipIpsec) As Boolean

            ' Checks Enable, Ike, IpsecSa and then CorrespondencePartAddress. The IpsecSa check
            ' continues through the list down to each row field, so a difference anywhere in that
            ' chain returns False here. objInfo must not be Nothing.
            With objInfo
                If Not Me.Enable.Equals(.Enable) Then
                    Return False
                End If
                If Not Me.Ike.Equals(.Ike) Then
                    Return False
                End If
                If Not Me.IpsecSa.Equals(.IpsecSa) Then
                    Return False
                End If
                If Not Me.CorrespondencePartAddress.Equals(.CorrespondencePartAddress) Then
                    Return False
                End If
            End With

            Return True
        End Function

    End Class

    ''' <summary>
    ''' Tcpip-Ipv6アドレスクラス
    ''' </summary>
    Public Class CTcpipIpv6Address

        ''' <summary>
        ''' All five address items start as new CDefineItem values, so Equals never meets a Nothing
        ''' field on a fresh instance.
        ''' </summary>
        Public Sub New()
            Me.AutoInfo = New CDefineItem
            Me.GlobalAddress = New CDefineItem
            Me.PrefixLength = New CDefineItem
            Me.LinkLocalAddress = New CDefineItem
            Me.GatewayAddress = New CDefineItem

        End Sub

        ''' <summary>
        ''' オート
        ''' </summary>
        Public Property AutoInfo As CDefineItem
        ''' <summary>
        ''' Globalアドレス
        ''' </summary>
        Public Property GlobalAddress As CDefineItem
        ''' <summary>
        ''' Prefix長
        ''' </summary>
        Public Property PrefixLength As CDefineItem
        ''' <summary>
        ''' Link-localアドレス
        ''' </summary>
        Public Property LinkLocalAddress As CDefineItem
        ''' <summary>
        ''' ゲートウェイアドレス
        ''' </summary>
        Public Property GatewayAddress As CDefineItem

        ''' <summary>
        ''' コピー処理
        ''' </summary>
        ''' <returns>コピーされたオブジェクト</returns>
        Public Function Copy() As CTcpipIpv6Address

            ' The constructor's items are replaced by the assignments below.
            Dim objChildClass As New CTcpipIpv6Address()

            With objChildClass
                ' All five fields are assigned directly, with no Copy call on any item.
                .AutoInfo = Me.AutoInfo
                .GlobalAddress = Me.GlobalAddress
                .PrefixLength = Me.PrefixLength
                .LinkLocalAddress = Me.LinkLocalAddress
                .GatewayAddress = Me.GatewayAddress
            End With
            Return objChildClass
        End Function

        ''' <summary>
        ''' 比較処理。<BR/>
        ''' 全てのプロパティ値が比較対象のCTcpipIpv6Addressオブジェクトと一致しているかチェックする。
        ''' </summary>
        ''' <returns>True:すべてのプロパティ値が一致している場合
        ''' False:以外</returns>
        Public Function Equals(ByVal objInfo As CTcpipIpv6Address) As Boolean

            ' Compares the five fields in declaration order and returns False at the first
            ' difference. objInfo must not be Nothing.
            With objInfo
                If Not Me.AutoInfo.Equals(.AutoInfo) Then
                    Return False
                End If
                If Not Me.GlobalAddress.Equals(.GlobalAddress) Then
                    Return False
                End If
                If Not Me.PrefixLength.Equals(.PrefixLength) Then
                    Return False
                End If
                If Not Me.LinkLocalAddress.Equals(.LinkLocalAddress) Then
                    Return False
                End If
                If Not Me.GatewayAddress.Equals(.GatewayAddress) Then
                    Return False
                End If

            End With

            Return True
        End Function

    End Class

End Namespace
