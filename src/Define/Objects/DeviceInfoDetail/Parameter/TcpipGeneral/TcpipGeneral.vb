' Holds the TCP/IP parameter records for IPsec SA, PFS, server and IPv6 settings, with each field
' a CDefineItem. Container classes nest: CIpsecSa holds a CIpsecSaInfoList, which holds one
' CIpsecSaInfo row plus an ArraySize item, and CPfsInfoList and CServerList follow the same
' one-row shape. Every class fills all of its fields when it is constructed, so a new instance has
' no Nothing field. Each class offers Copy and a typed Equals. Copy assigns CDefineItem fields
' directly but calls Copy on nested record objects. Equals delegates to each field's Equals in
' declaration order and returns False at the first mismatch.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter


Namespace Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral


#Region "ipsec"
    ''' <summary>
    ''' Ipsec情報
    ''' </summary>
    ''' <remarks>
    ''' 【対象サービス】
    ''' net
    ''' </remarks>
    Public Class CIpsecSa
        ''' <summary>
        ''' IpsecSaInfoList is created by its property initializer, so only ScrapTime needs setting
        ''' here. After construction neither field is Nothing, which Copy and Equals rely on because
        ''' they call methods on both without checking.
        ''' </summary>
        Public Sub New()
            Me.ScrapTime = New CDefineItem
        End Sub
        ''' <summary>
        ''' IPsec SA用テーブルリスト
        ''' </summary>
        Public Property IpsecSaInfoList As New CIpsecSaInfoList
        ''' <summary>
        ''' 有効時間
        ''' </summary>
        Public Property ScrapTime As CDefineItem

        ''' <summary>
        ''' コピー処理
        ''' </summary>
        ''' <returns>コピーされたオブジェクト</returns>
        Public Function Copy() As CIpsecSa

            ' The constructor already fills both fields with new objects, and the assignments
            ' below replace them.
            Dim objChildClass As New CIpsecSa()

            With objChildClass
                ' The list goes through its own Copy, which in turn calls Copy on its row, so the
                ' result gets a separate CIpsecSaInfoList and CIpsecSaInfo. ScrapTime, by
                ' contrast, is assigned directly without any Copy call.
                .IpsecSaInfoList = Me.IpsecSaInfoList.Copy()
                .ScrapTime = Me.ScrapTime
            End With
            Return objChildClass
        End Function

        ''' <summary>
        ''' 比較処理。<BR/>
        ''' 全てのプロパティ値が比較対象のCIpsecSaオブジェクトと一致しているかチェックする。
        ''' </summary>
        ''' <returns>True:すべてのプロパティ値が一致している場合
        ''' False:以外</returns>
        Public Function Equals(ByVal objInfo As CIpsecSa) As Boolean

            ' objInfo must not be Nothing, because reading .IpsecSaInfoList from it would throw
            ' NullReferenceException. The list is compared first, then ScrapTime, and the method
            ' stops at the first field that differs.
            With objInfo

                ' Delegates to CIpsecSaInfoList.Equals, which compares ArraySize first and then
                ' the single row field by field. A difference anywhere in that chain makes this
                ' whole object unequal.
                If Not Me.IpsecSaInfoList.Equals(.IpsecSaInfoList) Then
                    Return False
                End If
                If Not Me.ScrapTime.Equals(.ScrapTime) Then
                    Return False
                End If
            End With

            ' Reached only when both the list and ScrapTime compared equal.
            Return True
        End Function

    End Class

    ''' <summary>
    ''' IPsec SAテーブル情報
    ''' </summary>
    ''' <remarks>
    ''' 【対象サービス】
    ''' net
    ''' </remarks>
    Public Class CIpsecSaInfo
        ''' <summary>
        ''' Each of the six fields starts as a new CDefineItem, so Equals can call Equals on every
        ''' field of a fresh instance without a Nothing check.
        ''' </summary>
        Public Sub New()
            Me.Index = New CDefineItem
            Me.Entry = New CDefineItem
            Me.SecurityProtocol = New CDefineItem
            Me.EspEncryptionAlgorithm = New CDefineItem
            Me.EspAuthAlgorithm = New CDefineItem
            Me.AhAuthAlgorithm = New CDefineItem
        End Sub
        ''' <summary>
        ''' テーブルの行数
        ''' </summary>
        Public Property Index As CDefineItem
        ''' <summary>
        ''' テーブルの操作性
        ''' </summary>
        Public Property Entry As CDefineItem
        ''' <summary>
        ''' セキュリティプロトコル
        ''' </summary>
        Public Property SecurityProtocol As CDefineItem
        ''' <summary>
        ''' ESP暗号化ALGORITHM
        ''' </summary>
        Public Property EspEncryptionAlgorithm As CDefineItem
        ''' <summary>
        ''' ESP認証ALGORITHM
        ''' </summary>
        Public Property EspAuthAlgorithm As CDefineItem
        ''' <summary>
        ''' AH認証ALGORITHM
        ''' </summary>
        Public Property AhAuthAlgorithm As CDefineItem

        ''' <summary>
        ''' コピー処理
        ''' </summary>
        ''' <returns>コピーされたオブジェクト</returns>
        Public Function Copy() As CIpsecSaInfo

            ' The constructor's fresh items are discarded, because the assignments below overwrite
            ' all six fields.
            Dim objChildClass As New CIpsecSaInfo()

            With objChildClass
                ' All six fields are CDefineItem values assigned directly, with no Copy call,
                ' unlike the nested record objects in the container classes.
                .Index = Me.Index
                .Entry = Me.Entry
                .SecurityProtocol = Me.SecurityProtocol
                .EspEncryptionAlgorithm = Me.EspEncryptionAlgorithm
                .EspAuthAlgorithm = Me.EspAuthAlgorithm
                .AhAuthAlgorithm = Me.AhAuthAlgorithm
            End With
            Return objChildClass
        End Function

        ''' <summary>
        ''' 比較処理。<BR/>
        ''' 全てのプロパティ値が比較対象のCIpsecSaInfoオブジェクトと一致しているかチェックする。
        ''' </summary>
        ''' <returns>True:すべてのプロパティ値が一致している場合
        ''' False:以外</returns>
        Public Function Equals(ByVal objInfo As CIpsecSaInfo) As Boolean

            ' Compares the six fields in declaration order, starting with Index. For example, two
            ' rows that differ only in AhAuthAlgorithm pass the first five checks and return False
            ' at the last one. objInfo must not be Nothing.
            With objInfo
                If Not Me.Index.Equals(.Index) Then
                    Return False
                End If
                If Not Me.Entry.Equals(.Entry) Then
                    Return False
                End If
                If Not Me.SecurityProtocol.Equals(.SecurityProtocol) Then
                    Return False
                End If
                If Not Me.EspEncryptionAlgorithm.Equals(.EspEncryptionAlgorithm) Then
                    Return False
                End If
                If Not Me.EspAuthAlgorithm.Equals(.EspAuthAlgorithm) Then
                    Return False
                End If
                If Not Me.AhAuthAlgorithm.Equals(.AhAuthAlgorithm) Then
                    Return False
                End If
            End With

            Return True
        End Function

    End Class

    ''' <summary>
    ''' IPsec SA用テーブルリスト
    ''' </summary>
    ''' <remarks>
    ''' 【対象サービス】
    ''' net
    ''' </remarks>
    Public Class CIpsecSaInfoList
        ''' <summary>
        ''' The list holds exactly one CIpsecSaInfo, not a collection. ArraySize is a separate item,
        ''' and nothing in this class ties its value to the single row.
        ''' </summary>
        Public Sub New()
            Me.ArraySize = New CDefineItem
            Me.IpsecSaInfo = New CIpsecSaInfo
        End Sub
        ''' <summary>
        ''' テーブルリストの総数
        ''' </summary>
        Public Property ArraySize As CDefineItem
        ''' <summary>
        ''' IPsec SAテーブル情報
        ''' </summary>
        Public Property IpsecSaInfo As CIpsecSaInfo

        ''' <summary>
        ''' コピー処理
        ''' </summary>
        ''' <returns>コピーされたオブジェクト</returns>
        Public Function Copy() As CIpsecSaInfoList

            Dim objChildClass As New CIpsecSaInfoList()

            With objChildClass
                ' ArraySize is assigned directly while the row goes through CIpsecSaInfo.Copy, so
                ' the new list gets its own row object.
                .ArraySize = Me.ArraySize
                .IpsecSaInfo = Me.IpsecSaInfo.Copy()
            End With
            Return objChildClass
        End Function

        ''' <summary>
        ''' 比較処理。<BR/>
        ''' 全てのプロパティ値が比較対象のCIpsecSaInfoListオブジェクトと一致しているかチェックする。
        ''' </summary>
        ''' <returns>True:すべてのプロパティ値が一致している場合
        ''' False:以外</returns>
        Public Function Equals(ByVal objInfo As CIpsecSaInfoList) As Boolean

            ' ArraySize is checked before the row, so lists with different sizes return False
            ' without comparing any row field. objInfo must not be Nothing.
            With objInfo
                If Not Me.ArraySize.Equals(.ArraySize) Then
                    Return False
                End If
                If Not Me.IpsecSaInfo.Equals(.IpsecSaInfo) Then
                    Return False
                End If
            End With

            Return True
        End Function

    End Class
#End Region


#Region "pfs"
    ''' <summary>
    ''' PFSテーブル リスト
    ''' </summary>
    ''' <remarks>
    ''' [対象サービス]<BR/>
    ''' ・NET
    ''' </remarks>
    Public Class CPfsInfoList
        ''' <summary>
        ''' Same one-row shape as CIpsecSaInfoList: a size item plus a single CPfsInfo, both created
        ''' here so neither is Nothing.
        ''' </summary>
        Public Sub New()
            Me.ArraySize = New CDefineItem
            Me.PfsInfo = New CPfsInfo
        End Sub
        ''' <summary>
        ''' テーブルリストの総数
        ''' </summary>
        Public Property ArraySize As CDefineItem
        ''' <summary>
        ''' PFSテーブル情報
        ''' </summary>
        Public Property PfsInfo As CPfsInfo

        ''' <summary>
        ''' コピー処理
        ''' </summary>
        ''' <returns>コピーされたオブジェクト</returns>
        Public Function Copy() As CPfsInfoList

            Dim objChildClass As New CPfsInfoList()

            With objChildClass
                .ArraySize = Me.ArraySize
                ' The row is copied through CPfsInfo.Copy, which gives the new list its own row
                ' object, while ArraySize is assigned directly.
                .PfsInfo = Me.PfsInfo.Copy()
            End With
            Return objChildClass
        End Function

        ''' <summary>
        ''' 比較処理。<BR/>
        ''' 全てのプロパティ値が比較対象のCPfsInfoListオブジェクトと一致しているかチェックする。
        ''' </summary>
        ''' <returns>True:すべてのプロパティ値が一致している場合
        ''' False:以外</returns>
        Public Function Equals(ByVal objInfo As CPfsInfoList) As Boolean

            ' Compares the size first and then the row field by field via CPfsInfo.Equals. objInfo
            ' must not be Nothing.
            With objInfo
                If Not Me.ArraySize.Equals(.ArraySize) Then
                    Return False
                End If
                If Not Me.PfsInfo.Equals(.PfsInfo) Then
                    Return False
                End If
            End With

            Return True
        End Function

    End Class

    ''' <summary>
    ''' PFSテーブル情報
    ''' </summary>
    ''' <remarks>
    ''' [対象サービス]<BR/>
    ''' ・NET
    ''' </remarks>
    Public Class CPfsInfo
        ''' <summary>
        ''' All six items, including PreSharedKey, are created here, so Copy and Equals never meet a
        ''' Nothing field on a new instance.
        ''' </summary>
        Public Sub New()
            Me.Index = New CDefineItem
            Me.Entry = New CDefineItem
            Me.PerfectForwardSecrecy = New CDefineItem
            Me.Address = New CDefineItem
            Me.PreSharedKey = New CDefineItem
            Me.CapsuleMode = New CDefineItem
        End Sub
        ''' <summary>
        ''' テーブルの行数
        ''' </summary>
        Public Property Index As CDefineItem
        ''' <summary>
        ''' テーブルの操作性
        ''' </summary>
        Public Property Entry As CDefineItem
        ''' <summary>
        ''' PFS
        ''' </summary>
        Public Property PerfectForwardSecrecy As CDefineItem
        ''' <summary>
        ''' IPアドレス
        ''' </summary>
        Public Property Address As CDefineItem
        ''' <summary>
        ''' Pre-Sharedキー
        ''' </summary>
        Public Property PreSharedKey As CDefineItem
        ''' <summary>
        ''' Capsule Mode
        ''' </summary>
        Public Property CapsuleMode As CDefineItem

        ''' <summary>
        ''' コピー処理
        ''' </summary>
        ''' <returns>コピーされたオブジェクト</returns>
        Public Function Copy() As CPfsInfo

            ' The constructor's items are replaced by the source's items in the assignments below.
            Dim objChildClass As New CPfsInfo()

            With objChildClass
                ' Every field is a CDefineItem assigned directly, and no nested Copy call is made.
                .Index = Me.Index
                .Entry = Me.Entry
                .PerfectForwardSecrecy = Me.PerfectForwardSecrecy
                .Address = Me.Address
                .PreSharedKey = Me.PreSharedKey
                .CapsuleMode = Me.CapsuleMode
            End With
            Return objChildClass
        End Function

        ''' <summary>
        ''' 比較処理。<BR/>
        ''' 全てのプロパティ値が比較対象のCPfsInfoオブジェクトと一致しているかチェックする。
        ''' </summary>
        ''' <returns>True:すべてのプロパティ値が一致している場合
        ''' False:以外</returns>
        Public Function Equals(ByVal objInfo As CPfsInfo) As Boolean

            ' Checks Index, Entry, PerfectForwardSecrecy, Address, PreSharedKey and CapsuleMode in
            ' that order and returns False at the first mismatch. objInfo must not be Nothing.
            With objInfo
                If Not Me.Index.Equals(.Index) Then
                    Return False
                End If
                If Not Me.Entry.Equals(.Entry) Then
                    Return False
                End If
                If Not Me.PerfectForwardSecrecy.Equals(.PerfectForwardSecrecy) Then
                    Return False
                End If
                If Not Me.Address.Equals(.Address) Then
                    Return False
                End If
                If Not Me.PreSharedKey.Equals(.PreSharedKey) Then
                    Return False
                End If
                If Not Me.CapsuleMode.Equals(.CapsuleMode) Then
                    Return False
                End If
            End With

            Return True
        End Function


    End Class
#End Region

    ''' <summary>
    ''' サーバ情報
    ''' </summary>
    Public Class CServer
        ''' <summary>
        ''' Index, Priority and IpAddress start as new items. CServerList holds exactly one of these
        ''' rows.
        ''' </summary>
        Public Sub New()
            Me.Index = New CDefineItem
            Me.Priority = New CDefineItem
            Me.IpAddress = New CDefineItem
        End Sub
        ''' <summary>
        ''' テーブルの行数
        ''' </summary>
        Public Property Index As CDefineItem
        ''' <summary>
        ''' 優先度
        ''' </summary>
        Public Property Priority As CDefineItem
        ''' <summary>
        ''' IPアドレス
        ''' </summary>
        Public Property IpAddress As CDefineItem

        ''' <summary>
        ''' コピー処理
        ''' </summary>
        ''' <returns>コピーされたオブジェクト</returns>
        Public Function Copy() As CServer

            ' The three items are assigned directly to a fresh CServer, replacing the ones its
            ' constructor made.
            Dim objChildClass As New CServer()

            With objChildClass
                .Index = Me.Index
                .Priority = Me.Priority
                .IpAddress = Me.IpAddress
            End With
            Return objChildClass
        End Function

        ''' <summary>
        ''' 比較処理。<BR/>
        ''' 全てのプロパティ値が比較対象のCServerオブジェクトと一致しているかチェックする。
        ''' </summary>
        ''' <returns>True:すべてのプロパティ値が一致している場合
        ''' False:以外</returns>
        Public Function Equals(ByVal objInfo As CServer) As Boolean

            ' Runs three checks in declaration order and stops at the first difference. objInfo
            ' must not be Nothing.
            With objInfo
                If Not Me.Index.Equals(.Index) Then
                    Return False
                End If
                If Not Me.Priority.Equals(.Priority) Then
                    Return False
                End If
                If Not Me.IpAddress.Equals(.IpAddress) Then
                    Return False
                End If
            End With

            Return True
        End Function

    End Class

    ''' <summary>
    ''' サーバ情報リスト
    ''' </summary>
    Public Class CServerList
        ''' <summary>
        ''' Same one-row shape as the IPsec and PFS lists: ArraySize plus a single CServer.
        ''' </summary>
        Public Sub New()
            Me.ArraySize = New CDefineItem
            Me.Server = New CServer
        End Sub
        ''' <summary>
        ''' テーブルリストの総数
        ''' </summary>
        Public Property ArraySize As CDefineItem
        ''' <summary>
        ''' サーバ情報
        ''' </summary>
        Public Property Server As CServer

        ''' <summary>
        ''' コピー処理
        ''' </summary>
        ''' <returns>コピーされたオブジェクト</returns>
        Public Function Copy() As CServerList

            Dim objChildClass As New CServerList()

            With objChildClass
                .ArraySize = Me.ArraySize
                ' Server goes through CServer.Copy, so the new list holds its own row object,
                ' while ArraySize is assigned directly.
                .Server = Me.Server.Copy()
            End With
            Return objChildClass
        End Function

        ''' <summary>
        ''' 比較処理。<BR/>
        ''' 全てのプロパティ値が比較対象のCServerListオブジェクトと一致しているかチェックする。
        ''' </summary>
        ''' <returns>True:すべてのプロパティ値が一致している場合
        ''' False:以外</returns>
        Public Function Equals(ByVal objInfo As CServerList) As Boolean

            ' ArraySize is checked before the row, so a size difference returns False without
            ' comparing any server field.
            With objInfo
                If Not Me.ArraySize.Equals(.ArraySize) Then
                    Return False
                End If
                If Not Me.Server.Equals(.Server) Then
                    Return False
                End If
            End With

            Return True
        End Function

    End Class

    ''' <summary>
    ''' Ipv6アドレス
    ''' </summary>
    Public Class CIpv6Address
        ''' <summary>
        ''' Has the same five fields as CTcpipIpv6Address, but the two are separate types, and
        ''' neither one's Equals accepts the other.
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
        Public Function Copy() As CIpv6Address

            ' The five items are assigned directly to a fresh instance, replacing the ones its
            ' constructor made.
            Dim objChildClass As New CIpv6Address()

            With objChildClass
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
        ''' 全てのプロパティ値が比較対象のCIpv6Addressオブジェクトと一致しているかチェックする。
        ''' </summary>
        ''' <returns>True:すべてのプロパティ値が一致している場合
        ''' False:以外</returns>
        Public Function Equals(ByVal objInfo As CIpv6Address) As Boolean

            ' Checks AutoInfo, GlobalAddress, PrefixLength, LinkLocalAddress and GatewayAddress in
            ' that order, stopping at the first mismatch. objInfo must not be Nothing.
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
