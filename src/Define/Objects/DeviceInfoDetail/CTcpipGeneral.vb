' Groups the general TCP/IP settings: an overall enable item, an IPv6 enable item, and four nested
' parameter objects for address, DNS, IPv6 address and IPsec. Copy and Equals hand each nested
' object to its own Copy and Equals, so changing one of those classes changes how deep this class
' copies and what it treats as equal. The constructor creates every member, which Equals needs
' because it calls Equals on each one without a Nothing check.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral


Namespace Define.Objects.DeviceInfoDetail

    ''' <summary>
    '''  クラス:TCP/IPのパラメータを管理する
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CTcpipGeneral

        Public Property Enable As CDefineItem
        Public Property Ipv6Enable As CDefineItem
        Public Property Address As CAddress
        Public Property Dns As CDns
        Public Property Ipv6Address As CIpv6Address
        Public Property Ipsec As CTcpipIpsec

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub New()
            MyBase.New()
            Me.Enable = New CDefineItem
            Me.Ipv6Enable = New CDefineItem
            Me.Address = New CAddress
            Me.Dns = New CDns
            Me.Ipv6Address = New CIpv6Address
            Me.Ipsec = New CTcpipIpsec
        End Sub

        ''' <summary>
        ''' コピー作成
        ''' </summary>
        ''' <returns>
        ''' 生成したコピー
        ''' </returns>
        ''' <remarks></remarks>
        Public Function Copy() As CTcpipGeneral
            ' The two enable items are assigned directly. The four nested groups receive whatever
            ' their own Copy method returns, so the copy depth below this level is decided by
            ' those classes.
            Dim result As New CTcpipGeneral

            With result
                .Enable = Me.Enable
                .Ipv6Enable = Me.Ipv6Enable
                .Address = Me.Address.Copy
                .Dns = Me.Dns.Copy
                .Ipv6Address = Me.Ipv6Address.Copy
                .Ipsec = Me.Ipsec.Copy
            End With

            Return result
        End Function

        ''' <summary>
        ''' 値の比較
        ''' </summary>
        ''' <param name="objInfo">
        ''' 比較する値
        ''' </param>
        ''' <returns>
        ''' 判定結果
        ''' </returns>
        ''' <remarks></remarks>
        Public Overloads Function Equals(ByVal objInfo As CTcpipGeneral) As Boolean
            ' Checks run in declaration order and return False on the first mismatch, so Dns is
            ' never compared when Address already differs. objInfo must not be Nothing, or the
            ' first member access throws.
            With objInfo
                If Me.Enable.Equals(.Enable) = False Then
                    Return False
                End If
                If Me.Ipv6Enable.Equals(.Ipv6Enable) = False Then
                    Return False
                End If
                If Me.Address.Equals(.Address) = False Then
                    Return False
                End If
                If Me.Dns.Equals(.Dns) = False Then
                    Return False
                End If
                If Me.Ipv6Address.Equals(.Ipv6Address) = False Then
                    Return False
                End If
                If Me.Ipsec.Equals(.Ipsec) = False Then
                    Return False
                End If
            End With
            Return True
        End Function

    End Class

End Namespace
