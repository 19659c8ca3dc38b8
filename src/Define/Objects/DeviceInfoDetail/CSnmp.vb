' Holds SNMP settings as twelve CDefineItem members plus three nested objects: a community list, a
' user list and trap settings. The constructor gives all fifteen members fresh objects, so Copy
' and Equals can call methods on them without checking for Nothing. Copy shares the twelve
' CDefineItem references with the source, so edits to an item's contents show in both the clone
' and the source. The three nested objects are instead routed through their own Copy methods.
' Equals compares all fifteen members in a fixed order and returns False as soon as one differs.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DeviceInfoDetail.Parameter.Snmp


Namespace Define.Objects.DeviceInfoDetail

    Public Class CSnmp

        '----------------------------------------------------------------------------
        '   メンバー変数
        '----------------------------------------------------------------------------
        Private myEnable As CDefineItem
        ''' <summary>
        ''' The version switches (V1V2, V3 and V1 alone) are stored as separate items next to the
        ''' overall Enable item. This class keeps them independent and enforces no relation among
        ''' them.
        ''' </summary>
        Private myEnableSnmpV1V2 As CDefineItem
        Private myEnableSnmpV3 As CDefineItem
        Private myEnableSnmpV1 As CDefineItem
        Private myUdpPortNo As CDefineItem
        Private myWriteCommunityPermission As CDefineItem
        ''' <summary>
        ''' This is one of three container-typed members. Copy passes it through its own Copy method
        ''' instead of sharing the reference, and Equals delegates to its Equals.
        ''' </summary>
        Private myCommunityList As CCommunityList
        Private myEnableDiscoveryUser As CDefineItem
        Private myReadUserSecurityLevel As CDefineItem
        Private myWriteUserSecurityLevel As CDefineItem
        Private mySnmpv3AuthType As CDefineItem
        Private mySnmpv3Encryption As CDefineItem
        Private myContextName As CDefineItem
        ''' <summary>
        ''' Like CommunityList, this is cloned through its own Copy method rather than shared.
        ''' </summary>
        Private myUserList As CUserList
        ''' <summary>
        ''' This is also cloned through its own Copy method, and it is compared last in Equals.
        ''' </summary>
        Private mySnmpTrap As CSnmpTrap

        '----------------------------------------------------------------------------
        '   プロパティー
        '----------------------------------------------------------------------------

        Public Property Enable As CDefineItem
            Get
                Return myEnable
            End Get

            Set(ByVal value As CDefineItem)
                myEnable = value
            End Set
        End Property


        Public Property EnableSnmpV1V2 As CDefineItem
            Get
                Return myEnableSnmpV1V2
            End Get

            Set(ByVal value As CDefineItem)
                myEnableSnmpV1V2 = value
            End Set
        End Property


        Public Property EnableSnmpV3 As CDefineItem
            Get
                Return myEnableSnmpV3
            End Get

            Set(ByVal value As CDefineItem)
                myEnableSnmpV3 = value
            End Set
        End Property


        Public Property EnableSnmpV1 As CDefineItem
            Get
                Return myEnableSnmpV1
            End Get

            Set(ByVal value As CDefineItem)
                myEnableSnmpV1 = value
            End Set
        End Property


        Public Property UdpPortNo As CDefineItem
            Get
                Return myUdpPortNo
            End Get

            Set(ByVal value As CDefineItem)
                myUdpPortNo = value
            End Set
        End Property


        Public Property WriteCommunityPermission As CDefineItem
            Get
                Return myWriteCommunityPermission
            End Get

            Set(ByVal value As CDefineItem)
                myWriteCommunityPermission = value
            End Set
        End Property


        Public Property CommunityList As CCommunityList
            Get
                Return myCommunityList
            End Get

            Set(ByVal value As CCommunityList)
                ' The setter stores the list as given, including Nothing. After that, Copy and
                ' Equals throw a NullReferenceException on this member.
                myCommunityList = value
            End Set
        End Property


        Public Property EnableDiscoveryUser As CDefineItem
            Get
                Return myEnableDiscoveryUser
            End Get

            Set(ByVal value As CDefineItem)
                myEnableDiscoveryUser = value
            End Set
        End Property


        Public Property ReadUserSecurityLevel As CDefineItem
            Get
                Return myReadUserSecurityLevel
            End Get

            Set(ByVal value As CDefineItem)
                myReadUserSecurityLevel = value
            End Set
        End Property


        Public Property WriteUserSecurityLevel As CDefineItem
            Get
                Return myWriteUserSecurityLevel
            End Get

            Set(ByVal value As CDefineItem)
                myWriteUserSecurityLevel = value
            End Set
        End Property


        Public Property Snmpv3AuthType As CDefineItem
            Get
                Return mySnmpv3AuthType
            End Get

            Set(ByVal value As CDefineItem)
                mySnmpv3AuthType = value
            End Set
        End Property


        Public Property Snmpv3Encryption As CDefineItem
            Get
                Return mySnmpv3Encryption
            End Get

            Set(ByVal value As CDefineItem)
                mySnmpv3Encryption = value
            End Set
        End Property


        Public Property ContextName As CDefineItem
            Get
                Return myContextName
            End Get

            Set(ByVal value As CDefineItem)
                myContextName = value
            End Set
        End Property


        Public Property UserList As CUserList
            Get
                Return myUserList
            End Get

            Set(ByVal value As CUserList)
                myUserList = value
            End Set
        End Property


        Public Property SnmpTrap As CSnmpTrap
            Get
                Return mySnmpTrap
            End Get

            Set(ByVal value As CSnmpTrap)
                mySnmpTrap = value
            End Set
        End Property


        '----------------------------------------------------------------------------
        '   コンストラクタ
        '----------------------------------------------------------------------------
        Public Sub New()
            ' All fifteen members are created here. Leaving one out would make Equals fail on
            ' Nothing, and for the three nested members Copy would fail as well.
            myEnable = New CDefineItem()
            myEnableSnmpV1V2 = New CDefineItem()
            myEnableSnmpV3 = New CDefineItem()
            myEnableSnmpV1 = New CDefineItem()
            myUdpPortNo = New CDefineItem()
            myWriteCommunityPermission = New CDefineItem()
            myCommunityList = New CCommunityList()
            myEnableDiscoveryUser = New CDefineItem()
            myReadUserSecurityLevel = New CDefineItem()
            myWriteUserSecurityLevel = New CDefineItem()
            mySnmpv3AuthType = New CDefineItem()
            mySnmpv3Encryption = New CDefineItem()
            myContextName = New CDefineItem()
            myUserList = New CUserList()
            mySnmpTrap = New CSnmpTrap()
        End Sub


        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　引数：
        '　戻値：CSnmp
        '　備考：
        '------------------------------------------------------------------------------
        Public Function Copy() As CSnmp

            ' The fifteen objects made by this constructor call are all overwritten by the
            ' assignments below.
            Dim itmRet As New CSnmp
            Dim wk As CSnmp = itmRet

            ' Shares the item with the source. After c = s.Copy(), c.Enable Is s.Enable is True,
            ' so changes inside the item appear in both. Assigning a different item to c.Enable
            ' leaves s unaffected.
            wk.Enable = Me.Enable
            wk.EnableSnmpV1V2 = Me.EnableSnmpV1V2
            wk.EnableSnmpV3 = Me.EnableSnmpV3
            wk.EnableSnmpV1 = Me.EnableSnmpV1
            wk.UdpPortNo = Me.UdpPortNo
            wk.WriteCommunityPermission = Me.WriteCommunityPermission
            ' Goes through CCommunityList.Copy, so the clone holds the object that method returns
            ' rather than the source's list reference.
            wk.CommunityList = Me.CommunityList.Copy()
            wk.EnableDiscoveryUser = Me.EnableDiscoveryUser
            wk.ReadUserSecurityLevel = Me.ReadUserSecurityLevel
            wk.WriteUserSecurityLevel = Me.WriteUserSecurityLevel
            wk.Snmpv3AuthType = Me.Snmpv3AuthType
            wk.Snmpv3Encryption = Me.Snmpv3Encryption
            wk.ContextName = Me.ContextName
            wk.UserList = Me.UserList.Copy()
            ' If any of the three nested members on the source is Nothing, the Copy call on it
            ' throws and no clone is returned.
            wk.SnmpTrap = Me.SnmpTrap.Copy()

            ' Clearing the alias does not affect itmRet, which is returned fully assigned.
            wk = Nothing
            Return itmRet

        End Function


        '------------------------------------------------------------------------------
        '　機能：値比較
        '　引数：objInfo As CSnmp	：比較対象
        '　戻値：True：一致、False：不一致
        '　備考：
        '------------------------------------------------------------------------------
        Public Function Equals(ByVal objInfo As CSnmp) As Boolean

            ' This overload takes a CSnmp and does not override Object.Equals(Object), so
            ' comparisons made through an Object reference use the base method. objInfo must not
            ' be Nothing.
            Dim itmPara As CSnmp = objInfo

            ' Each check asks the receiver's member to compare itself. The outcome therefore
            ' follows CDefineItem.Equals for items, and each nested type's own Equals for the
            ' three containers.
            If (Not Me.Enable.Equals(itmPara.Enable)) Then
                Return (False)
            End If

            If (Not Me.EnableSnmpV1V2.Equals(itmPara.EnableSnmpV1V2)) Then
                Return (False)
            End If
            If (Not Me.EnableSnmpV3.Equals(itmPara.EnableSnmpV3)) Then
                Return (False)
            End If
            If (Not Me.EnableSnmpV1.Equals(itmPara.EnableSnmpV1)) Then
                Return (False)
            End If
            If (Not Me.UdpPortNo.Equals(itmPara.UdpPortNo)) Then
                Return (False)
            End If
            If (Not Me.WriteCommunityPermission.Equals(itmPara.WriteCommunityPermission)) Then
                Return (False)
            End If

            ' Example of the early exit: if all four enable flags, the port and the write
            ' permission match but the community lists differ, False returns here after seven
            ' comparisons. The user list and trap settings are never examined.
            If (Not Me.CommunityList.Equals(itmPara.CommunityList)) Then
                Return (False)
            End If
            If (Not Me.EnableDiscoveryUser.Equals(itmPara.EnableDiscoveryUser)) Then
                Return (False)
            End If
            If (Not Me.ReadUserSecurityLevel.Equals(itmPara.ReadUserSecurityLevel)) Then
                Return (False)
            End If
            If (Not Me.WriteUserSecurityLevel.Equals(itmPara.WriteUserSecurityLevel)) Then
                Return (False)
            End If
            If (Not Me.Snmpv3AuthType.Equals(itmPara.Snmpv3AuthType)) Then
                Return (False)
            End If

            If (Not Me.Snmpv3Encryption.Equals(itmPara.Snmpv3Encryption)) Then
                Return (False)
            End If
            If (Not Me.ContextName.Equals(itmPara.ContextName)) Then
                Return (False)
            End If
            If (Not Me.UserList.Equals(itmPara.UserList)) Then
                Return (False)
            End If
            ' This check is reached only when the first fourteen members all compared equal.
            If (Not Me.SnmpTrap.Equals(itmPara.SnmpTrap)) Then
                Return (False)
            End If

            ' Only drops the local alias before reporting a full match.
            itmPara = Nothing
            Return (True)

        End Function

    End Class

End Namespace
