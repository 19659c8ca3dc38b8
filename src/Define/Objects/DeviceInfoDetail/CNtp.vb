' Holds six NTP-related settings, each as a CDefineItem, and lets callers clone and compare the
' group as a whole. The constructor fills every slot with a fresh item, so Equals can call into
' each property without testing for Nothing. Copy builds a new CNtp whose properties point at the
' same item objects as the source. Equals walks the six properties in a fixed order and asks each
' item to compare itself with its counterpart.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter


Namespace Define.Objects.DeviceInfoDetail

    Public Class CNtp

        '----------------------------------------------------------------------------
        '   メンバー変数
        '----------------------------------------------------------------------------
        Private myEnable As CDefineItem
        Private myIpv6ServerAddressAutoObtain As CDefineItem
        Private myServerAddress As CDefineItem
        Private myPortNo As CDefineItem
        Private myPollingTime As CDefineItem
        Private myAutoTimeSetting As CDefineItem

        '----------------------------------------------------------------------------
        '   プロパティー
        '----------------------------------------------------------------------------
        Public Property Enable As CDefineItem
            Get
                Return myEnable
            End Get

            Set(ByVal value As CDefineItem)
                ' The setter accepts Nothing, but Equals then throws a NullReferenceException when
                ' it reaches this property.
                myEnable = value
            End Set
        End Property


        Public Property Ipv6ServerAddressAutoObtain As CDefineItem
            Get
                Return myIpv6ServerAddressAutoObtain
            End Get

            Set(ByVal value As CDefineItem)
                myIpv6ServerAddressAutoObtain = value
            End Set
        End Property


        Public Property ServerAddress As CDefineItem
            Get
                Return myServerAddress
            End Get

            Set(ByVal value As CDefineItem)
                myServerAddress = value
            End Set
        End Property


        Public Property PortNo As CDefineItem
            Get
                Return myPortNo
            End Get

            Set(ByVal value As CDefineItem)
                myPortNo = value
            End Set
        End Property


        Public Property AutoTimeSetting As CDefineItem
            Get
                Return myAutoTimeSetting
            End Get

            Set(ByVal value As CDefineItem)
                myAutoTimeSetting = value
            End Set
        End Property


        Public Property PollingTime As CDefineItem
            Get
                Return myPollingTime
            End Get

            Set(ByVal value As CDefineItem)
                myPollingTime = value
            End Set
        End Property


        '----------------------------------------------------------------------------
        '   コンストラクタ
        '----------------------------------------------------------------------------
        Public Sub New()
            myEnable = New CDefineItem()
            myIpv6ServerAddressAutoObtain = New CDefineItem()
            myServerAddress = New CDefineItem()
            myPortNo = New CDefineItem()
            myAutoTimeSetting = New CDefineItem()
            myPollingTime = New CDefineItem()
        End Sub


        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　引数：
        '　戻値：CNtp
        '　備考：
        '------------------------------------------------------------------------------
        Public Function Copy() As CNtp

            ' The constructor gives the new instance six fresh items, and the assignments below
            ' replace every one of them.
            Dim itmRet As New CNtp
            ' wk is only a second name for the same object as itmRet, so writing through it fills
            ' the object that is returned.
            Dim wk As CNtp = itmRet

            ' Assigns the source's item reference, not a duplicate. After b = a.Copy(), b.Enable
            ' Is a.Enable is True, so editing the contents of that item shows in both objects.
            ' Replacing b.Enable with another item leaves a untouched.
            wk.Enable = Me.Enable
            wk.Ipv6ServerAddressAutoObtain = Me.Ipv6ServerAddressAutoObtain
            wk.ServerAddress = Me.ServerAddress
            wk.PortNo = Me.PortNo
            wk.AutoTimeSetting = Me.AutoTimeSetting
            wk.PollingTime = Me.PollingTime

            ' Clearing the alias only drops the local reference; itmRet still holds the filled
            ' object.
            wk = Nothing

            Return itmRet

        End Function


        '------------------------------------------------------------------------------
        '　機能：値比較
        '　引数：objInfo As CNtp	：比較対象
        '　戻値：True：一致、False：不一致
        '　備考：
        '------------------------------------------------------------------------------
        Public Function Equals(ByVal objInfo As CNtp) As Boolean

            ' objInfo must not be Nothing, because every check below reads its properties. This
            ' overload does not override Object.Equals(Object), so a caller holding the object as
            ' Object gets the base comparison instead.
            Dim itmPara As CNtp = objInfo

            ' Checks stop at the first mismatch. If ServerAddress differs, False comes back before
            ' PortNo, AutoTimeSetting or PollingTime are examined.
            If (Not Me.Enable.Equals(itmPara.Enable)) Then
                Return (False)
            End If
            If (Not Me.Ipv6ServerAddressAutoObtain.Equals(itmPara.Ipv6ServerAddressAutoObtain)) Then
                Return (False)
            End If
            If (Not Me.ServerAddress.Equals(itmPara.ServerAddress)) Then
                Return (False)
            End If
            If (Not Me.PortNo.Equals(itmPara.PortNo)) Then
                Return (False)
            End If
            If (Not Me.AutoTimeSetting.Equals(itmPara.AutoTimeSetting)) Then
                Return (False)
            End If
            If (Not Me.PollingTime.Equals(itmPara.PollingTime)) Then
                Return (False)
            End If

            itmPara = Nothing
            Return (True)

        End Function

    End Class

End Namespace
