' Serves as the common base control for every function-tree view and as a shared dispatcher
' between the tree and those views. CreateView turns a FunctionTreeNodeType into a new concrete
' view, passing the same three context objects that the constructor stores in protected fields.
' Afterwards the caller hands that view, and usually its node type, back to the Shared helpers.
' Each helper casts the view to the concrete class for that node and either clicks one of its
' buttons or calls one of its methods. Helpers that switch on a node type skip unlisted types, and
' a view whose class does not match the cast raises InvalidCastException. ExecuteWrite is the
' instance entry point for writing; it relays to the overridable doWrite.
Namespace GUI.MdiChild
''' <summary>
''' 機能ツリーの各ビューの基底コントロール
''' </summary>
''' <remarks></remarks>
Partial Public Class AbstractMfpView
    Inherits System.Windows.Forms.UserControl
    ''' <summary>
    ''' Device management context, set only by the three-argument constructor that CreateView uses.
    ''' After the parameterless constructor it stays Nothing, so code in a derived view that reads
    ''' it must allow for that case.
    ''' </summary>
    Protected m_DeviceManagementInfo As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo
    ''' <summary>
    ''' Device data object, stored by the same constructor and also Nothing after the parameterless
    ''' one. RefreshtoTemplate does not read this field; it takes its CDevice as an argument.
    ''' </summary>
    Protected m_DeviceInfo As v4.DataObjectV511s.CDevice
    ''' <summary>
    ''' Parameter information for the view, assigned together with the two fields above. It is
    ''' available to derived views through Protected access.
    ''' </summary>
    Protected m_ParameterInfo As CParameterInfo


    ''' <summary>
    ''' Constructor with no device context: it only builds the designer controls and leaves all
    ''' three protected fields Nothing. CreateView never calls it; every case there uses the
    ''' overload with arguments.
    ''' </summary>
    Public Sub New()
        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="_DeviceManagementInfo"></param>
    ''' <param name="_DeviceInfo"></param>
    ''' <remarks></remarks>
    Public Sub New(ByVal _DeviceManagementInfo As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo,
                                    ByVal _DeviceInfo As DataObjectV511s.CDevice,
                                    ByVal _ParameterInfo As CParameterInfo)

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        m_DeviceManagementInfo = _DeviceManagementInfo
        ' The arguments are stored as given, with no check. A Nothing argument is kept as Nothing
        ' and only fails later, when a derived view uses that field.
        m_DeviceInfo = _DeviceInfo
        m_ParameterInfo = _ParameterInfo

    End Sub

#Region "abstractメソッドの変換"

#Region "対象ビュー情報"

    ''' <summary>
    ''' 書き込み処理を実行します。
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ExecuteWrite()
        ' Public write entry point. It lets a caller start a write on any view through the base
        ' type without knowing its concrete class. Because the base doWrite has an empty body, a
        ' view that does not override it does nothing when this is called.
        Me.doWrite()
    End Sub

    ''' <summary>
    ''' <para>書き込み処理を実行します。</para>
    ''' <para>必要に応じて、継承したクラスでOverridesして下さい。</para>
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overridable Sub doWrite()

    End Sub

#End Region


#End Region

#Region "生成・再描画"

    ''' <summary>
    ''' Viewの生成処理
    ''' </summary>
    ''' <param name="_function"></param>
    ''' <param name="_DeviceManagementInfo"></param>
    ''' <param name="_DeviceInfo"></param>
    ''' <param name="_ParameterInfo"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function CreateView(ByVal _function As CCtrPh10PluginTypes.FunctionTreeNodeType,
                                      ByVal _DeviceManagementInfo As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo,
                                      ByVal _DeviceInfo As DataObjectV511s.CDevice,
                                      ByVal _ParameterInfo As CParameterInfo) As AbstractMfpView

        ' Each call constructs a new control with New, so two calls for the same node give two
        ' separate views. A caller that wants to keep one view per node must hold on to the
        ' result. The node type alone picks the class, and every case passes the same three
        ' context objects through unchanged.
        Select Case _function

            ' Device information group. The root node and its system, input/output and counter
            ' children each map to their own class in the DeviceInfo namespace.
            Case CCtrPh10PluginTypes.FunctionTreeNodeType.DeviceInfoRootType
                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.DeviceInfo.MfpDeviceInfo(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.DeviceSystemType
                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.DeviceInfo.MfpSystemInfo(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.DeviceInOutputType
                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.DeviceInfo.MfpSystemInOutDevInfo(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.DeviceCounterType
                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.DeviceInfo.MfpCounterInfo(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            ' Authentication group: the root, account and user nodes. The root's MfpAuthSetting is
            ' the only class that ReView acts on.
            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AuthRootType
                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AuthSetting.MfpAuthSetting(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AuthAccountType
                ' The account node opens MfpTrackSetting. The account-specific Shared helpers
                ' below cast to this class: column setting, counter clear, counter limit, copy,
                ' paste and list redraw.
                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AuthSetting.MfpTrackSetting(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AuthUserType
                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AuthSetting.MfpUserSetting(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            ' Address group: the root, then speed dial, group, program key, page name, title, text
            ' and prefix/suffix. Most of the list-management helpers further down act on these
            ' classes.
            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AddressRootType

                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpAddressInfo(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AddressSpeedDialType

                ' The speed dial node opens MfpAbbrSetting, the class behind every Abbr-named
                ' helper below. Those helpers cover empty counts, selected and focused rows, and
                ' list redraw.
                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpAbbrSetting(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AddressGroupType

                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpGroupSetting(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AddressProgramType

                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpProgramKeySetting(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)


            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AddressPageName

                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpPageNameSetting(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AddressTitleType

                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpTitleSetting(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AddressTextType

                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpTextSetting(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)


            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AddressPrefixSuffixType

                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpPrefixSuffixSetting(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            ' The box root opens BoxInfo.MfpBoxInfo. AdminBoxSettingType further down opens a
            ' different class, AdminSetting.MfpBoxSetting.
            Case CCtrPh10PluginTypes.FunctionTreeNodeType.BoxRootType
                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.BoxInfo.MfpBoxInfo(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            ' Administration group: the root, online support and scanner nodes, all in the
            ' AdminSetting namespace.
            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminRootType
                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.MfpAdminSetting(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminOnLineSupportType
                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.MfpOnlineSupportSetting(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminScanType
                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.MfpScannerSetting(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)


            ' The fax root opens its view in AdminSetting. Its multi-line child comes from the
            ' nested Fax namespace.
            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminFaxRootType
                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.MfpFaxSetting(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminFaxMultiLineType
                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Fax.MfpMultiLineSetting(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSecurityRootType
                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.MfpSecurityInfo(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            ' Power management root. The sleep, weekly timer and operating-day children below it
            ' come from the PowerManage namespace.
            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminPowerManageRootType

                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.MfpPawerManageInfo(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSleepSettingType
                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.PowerManage.MfpSleepSetting(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminWeeklySettingType
                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.PowerManage.MfpWeeklyTimerSetting(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminOperatingDaySettingType
                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.PowerManage.MfpRunSetting(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            ' Network root. The protocol nodes that follow each open their own class from
            ' AdminSetting.Network.
            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminNetworkRootType

                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.MfpNetworkInfo(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)


            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminDnsType
                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpDnsSetting(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminRawType
                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpRawSetting(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            ' IP filtering root and its admission and rejection children. The children come from
            ' the Network.IPFiltering namespace.
            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpFilterRootType
                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpIPFilteringInfo(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpFilterAdmissionType
                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.IPFiltering.MfpAdmissionSetting(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpFilterRejectionType
                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.IPFiltering.MfpRejectionSetting(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminNetWareType

                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpNetwereSetting(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIppType

                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpIppSetting(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminFtpType

                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpFtpSetting(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSnmpType

                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSnmpSetting(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSmbType

                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmbSetting(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminAppleTalkType

                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpAppleTalkSetting(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)


            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminBonjourType

                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpBonjourSetting(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapType
                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpLdapSetting(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            ' All five LDAP server nodes share one view class. The fourth constructor argument is
            ' one less than the server number in the node name: AdminLdapServer1Type passes 0 and
            ' AdminLdapServer5Type passes 4. A further server node would need its own case here
            ' with the next index.
            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer1Type
                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.LDAP.MfpServerSetting(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo, 0)
            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer2Type
                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.LDAP.MfpServerSetting(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo, 1)
            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer3Type
                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.LDAP.MfpServerSetting(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo, 2)
            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer4Type
                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.LDAP.MfpServerSetting(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo, 3)
            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer5Type
                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.LDAP.MfpServerSetting(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo, 4)

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminEMailSmtpType

                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpEmailSmtpSetting(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminEMailPopType

                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpEmailPopSetting(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)


            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminTcpSocketType
                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpTcpSocketSetting(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminTimeCompensationType
                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpTimeCompensationSetting(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            ' This authentication server node uses AuthSetting.MfpServerSetting. That class has
            ' the same short name as the LDAP AdminSetting.Network.LDAP.MfpServerSetting above, so
            ' only the full namespace keeps the two apart.
            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AuthModeServerType

                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AuthSetting.MfpServerSetting(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            ' Network fax setting node, opening AdminSetting.MfpNetworkFaxInfo rather than a class
            ' from the Network namespace.
            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminNetworkFaxSettingType

                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.MfpNetworkFaxInfo(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSmimeSettingType
                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmimeSetting(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            ' AdminEmailSmtpSettingType is a different node from AdminEMailSmtpType above and
            ' opens MfpMailReseiveSmtpSetting, not MfpEmailSmtpSetting. VB names ignore case, so
            ' only the Setting suffix separates the two node names.
            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminEmailSmtpSettingType
                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpMailReseiveSmtpSetting(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminReferenceGroupSettingType
                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.MfpReferGroupSetting(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpV6AddressSettingType
                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpIpV6AddressInfo(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpSecSettingType

                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpIpSecSetting(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminWebDavServerSettingType

                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpWebDavServerSetting(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminWebDavSettingType
                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpWebDavSetting(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminWebServiceSettingType
                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpWebServiceSetting(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminPrintServiceSettingType

                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpPrintServiceSetting(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminScanServiceSettingType

                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpScanServiceSetting(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AuthDeviceInfoType

                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AuthSetting.MfpAuthDeviceInfo(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            ' The prohibition node's MfpAuthProhibitionSetting is the one class that
            ' RefreshtoTemplate casts to.
            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AuthProhibitionSetting
                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AuthSetting.MfpAuthProhibitionSetting(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminBoxSettingType
                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.MfpBoxSetting(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            ' Any node type not listed above gets a device information view, the same class as
            ' DeviceInfoRootType, so CreateView never returns Nothing. A new tree node that is not
            ' added as a case here therefore opens that view silently instead of failing.
            Case Else
                'ここには来ないはず！
                Return New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.DeviceInfo.MfpDeviceInfo(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        End Select

    End Function

    ''' <summary>
    ''' Viewの更新処理
    ''' </summary>
    ''' <param name="_function"></param>
    ''' <param name="targetView"></param>
    ''' <remarks></remarks>
    Public Sub ReView(ByVal _function As CCtrPh10PluginTypes.FunctionTreeNodeType, ByVal targetView As AbstractMfpView)
        ' Although this is an instance method, it works only on targetView and never uses Me. Only
        ' AuthRootType has an action; every other node type returns without touching the view.
        Select Case _function

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AuthRootType
                ' The cast raises InvalidCastException if targetView is not MfpAuthSetting. A
                ' Nothing targetView passes the cast and then fails on the Refrash call with
                ' NullReferenceException.
                Dim view As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AuthSetting.MfpAuthSetting = CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AuthSetting.MfpAuthSetting)
                view.Refrash()
                Exit Select

        End Select
    End Sub


    ''' <summary>
    ''' 検索画面を開く処理
    ''' </summary>
    ''' <param name="targetView"></param>
    ''' <param name="objFunctionTreeNodeType"></param>
    ''' <remarks></remarks>
    Public Shared Sub OpenFind(ByVal targetView As AbstractMfpView, ByVal objFunctionTreeNodeType As CCtrPh10PluginTypes.FunctionTreeNodeType)
        Dim view As System.Windows.Forms.UserControl
        ' Opens the search screen by clicking the view's own find button, so the view's click
        ' handler does the work. Button.PerformClick raises Click only when the button can be
        ' selected, meaning visible and enabled. A hidden or disabled find button therefore turns
        ' this into a no-op. Only the speed dial, group and program key nodes are handled; any
        ' other node does nothing.
        Select Case objFunctionTreeNodeType
            'アドレス帳－WEB登録 One Touch
            'アドレス帳－WEB登録 Abbr
            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AddressSpeedDialType
                ' The cast to the concrete class is what enforces that the view matches the node
                ' type. A view of another class raises InvalidCastException here instead of
                ' clicking anything.
                view = CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpAbbrSetting)
                CType(view, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpAbbrSetting).btnFind_AcsD.PerformClick()

                'アドレス帳－WEB登録 Group
            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AddressGroupType
                view = CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpGroupSetting)
                CType(view, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpGroupSetting).btnFind_AcsD.PerformClick()

                ''アドレス帳－WEB登録 Program Key
            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AddressProgramType
                view = CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpProgramKeySetting)
                CType(view, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpProgramKeySetting).btnFind_AcsD.PerformClick()

        End Select
    End Sub


    ''' <summary>
    ''' ボタンの使用可否を制御する処理
    ''' </summary>
    ''' <param name="targetView"></param>
    ''' <param name="objFunctionTreeNodeType"></param>
    ''' <remarks></remarks>
    Public Shared Sub ButtonsEnabled(ByVal targetView As AbstractMfpView, ByVal objFunctionTreeNodeType As CCtrPh10PluginTypes.FunctionTreeNodeType)
        ' Asks the matching view to recompute its button state. The ten node types handled are the
        ' same ten that OpenEdit and RemoveItem serve, so a new list-style node usually needs a
        ' case in all three. Node types outside the list leave the view untouched.
        Select Case objFunctionTreeNodeType
            'アドレス帳－WEB登録 Account
            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AuthAccountType
                CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AuthSetting.MfpTrackSetting).SetButtonsEnabled()

                'アドレス帳－WEB登録 User
            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AuthUserType
                CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AuthSetting.MfpUserSetting).SetButtonsEnabled()

                'アドレス帳－WEB登録 One Touch
            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AddressSpeedDialType
                CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpAbbrSetting).SetButtonsEnabled()

                'アドレス帳－WEB登録 Group
            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AddressGroupType
                CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpGroupSetting).SetButtonsEnabled()

                ''アドレス帳－WEB登録 Program Key
            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AddressProgramType
                CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpProgramKeySetting).SetButtonsEnabled()

                'アドレス帳－WEB登録 Title
            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AddressTitleType
                CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpTitleSetting).SetButtonsEnabled()

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AddressTextType
                CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpTextSetting).SetButtonsEnabled()

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AddressPrefixSuffixType
                CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpPrefixSuffixSetting).SetButtonsEnabled()

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AuthModeServerType
                CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AuthSetting.MfpServerSetting).SetButtonsEnabled()

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AddressPageName
                CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpPageNameSetting).SetButtonsEnabled()
        End Select
    End Sub

    ''' <summary>
    ''' 列設定画面を開く処理
    ''' </summary>
    ''' <param name="targetView"></param>
    ''' <remarks></remarks> 
    Public Shared Sub TrackListColumnSetting(ByVal targetView As AbstractMfpView)
        ' There is no node-type parameter, so the cast is unconditional. The caller must already
        ' know the view is the account view, MfpTrackSetting; any other view raises
        ' InvalidCastException.
        CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AuthSetting.MfpTrackSetting).btnListColumnSetting_AcsD.PerformClick()
    End Sub

    ''' <summary>
    ''' 列設定画面を開く処理
    ''' </summary>
    ''' <param name="targetView"></param>
    ''' <remarks></remarks>
    Public Shared Sub UserListColumnSetting(ByVal targetView As AbstractMfpView)
        ' User-view counterpart of TrackListColumnSetting. It unconditionally casts to
        ' MfpUserSetting and clicks its column-setting button, so PerformClick's
        ' visible-and-enabled rule applies.
        CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AuthSetting.MfpUserSetting).btnListColumnSetting_AcsD.PerformClick()
    End Sub

    ''' <summary>
    ''' アカウントのカウンタクリア処理
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Sub ClearCounterTrack(ByVal targetView As AbstractMfpView)
        ' Calls ClearCounterProcess directly rather than clicking a button, so no button state
        ' gates the call here. The view must be MfpTrackSetting.
        CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AuthSetting.MfpTrackSetting).ClearCounterProcess()
    End Sub

    ''' <summary>
    ''' ユーザーのカウンタクリア処理
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Sub ClearCounterUser(ByVal targetView As AbstractMfpView)
        ' The same direct call for the user view. It casts unconditionally to MfpUserSetting.
        CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AuthSetting.MfpUserSetting).ClearCounterProcess()
    End Sub

    ''' <summary>
    ''' アカウントのカウント制限登録・編集処理
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Sub CounterLimitSettingTrack(ByVal targetView As AbstractMfpView)
        ' Runs the account view's counter limit processing by direct method call, with no button
        ' click in between.
        CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AuthSetting.MfpTrackSetting).CounterLimitSettingProcess()
    End Sub

    ''' <summary>
    ''' ユーザーのカウント制限登録・編集処理
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Sub CounterLimitSettingUser(ByVal targetView As AbstractMfpView)
        ' User-view counterpart of CounterLimitSettingTrack, with the same unconditional cast.
        CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AuthSetting.MfpUserSetting).CounterLimitSettingProcess()
    End Sub

    ''' <summary>
    ''' 追加画面を開く処理
    ''' </summary>
    ''' <param name="targetView"></param>
    ''' <remarks></remarks>
    Public Shared Sub OpenAdd(ByVal targetView As AbstractMfpView, ByVal objFunctionTreeNodeType As CCtrPh10PluginTypes.FunctionTreeNodeType)
        Dim view As System.Windows.Forms.UserControl
        ' Only the account and user nodes have an add route. Address and other nodes fall through
        ' the Select and nothing is opened. Both handled cases click btnAdd_AcsD, so a disabled
        ' add button makes the call silent.
        Select Case objFunctionTreeNodeType
            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AuthAccountType
                view = CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AuthSetting.MfpTrackSetting)
                CType(view, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AuthSetting.MfpTrackSetting).btnAdd_AcsD.PerformClick()

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AuthUserType
                view = CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AuthSetting.MfpUserSetting)
                CType(view, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AuthSetting.MfpUserSetting).btnAdd_AcsD.PerformClick()

        End Select
    End Sub

    ''' <summary>
    ''' 編集画面を開く処理
    ''' </summary>
    ''' <param name="targetView"></param>
    ''' <remarks></remarks>
    Public Shared Sub OpenEdit(ByVal targetView As AbstractMfpView, ByVal objFunctionTreeNodeType As CCtrPh10PluginTypes.FunctionTreeNodeType)
        Dim view As System.Windows.Forms.UserControl
        ' Handles the same ten node types as ButtonsEnabled. Each case clicks that view's
        ' btnEdit_AcsD, so the edit screen opens only when the view has left that button visible
        ' and enabled.
        Select Case objFunctionTreeNodeType
            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AuthAccountType
                view = CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AuthSetting.MfpTrackSetting)
                CType(view, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AuthSetting.MfpTrackSetting).btnEdit_AcsD.PerformClick()

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AuthUserType
                view = CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AuthSetting.MfpUserSetting)
                CType(view, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AuthSetting.MfpUserSetting).btnEdit_AcsD.PerformClick()

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AddressSpeedDialType
                view = CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpAbbrSetting)
                CType(view, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpAbbrSetting).btnEdit_AcsD.PerformClick()

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AddressGroupType
                view = CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpGroupSetting)
                CType(view, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpGroupSetting).btnEdit_AcsD.PerformClick()

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AddressProgramType
                view = CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpProgramKeySetting)
                CType(view, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpProgramKeySetting).btnEdit_AcsD.PerformClick()
            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AddressTitleType
                view = CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpTitleSetting)
                CType(view, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpTitleSetting).btnEdit_AcsD.PerformClick()

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AddressTextType
                view = CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpTextSetting)
                CType(view, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpTextSetting).btnEdit_AcsD.PerformClick()

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AddressPrefixSuffixType
                view = CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpPrefixSuffixSetting)
                CType(view, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpPrefixSuffixSetting).btnEdit_AcsD.PerformClick()

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AuthModeServerType
                view = CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AuthSetting.MfpServerSetting)
                CType(view, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AuthSetting.MfpServerSetting).btnEdit_AcsD.PerformClick()

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AddressPageName
                view = CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpPageNameSetting)
                CType(view, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpPageNameSetting).btnEdit_AcsD.PerformClick()
        End Select
    End Sub

    ''' <summary>
    ''' 削除処理
    ''' </summary>
    ''' <param name="targetView"></param>
    ''' <remarks></remarks>
    Public Shared Sub RemoveItem(ByVal targetView As AbstractMfpView, ByVal objFunctionTreeNodeType As CCtrPh10PluginTypes.FunctionTreeNodeType)
        Dim view As System.Windows.Forms.UserControl
        ' Handles the same ten node types as OpenEdit. Here the button clicked is btnDelete_Acs,
        ' without the trailing D that the add, edit and find buttons carry. A new view must expose
        ' a member with exactly that name for a case to compile.
        Select Case objFunctionTreeNodeType
            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AuthAccountType
                view = CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AuthSetting.MfpTrackSetting)
                CType(view, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AuthSetting.MfpTrackSetting).btnDelete_Acs.PerformClick()

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AuthUserType
                view = CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AuthSetting.MfpUserSetting)
                CType(view, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AuthSetting.MfpUserSetting).btnDelete_Acs.PerformClick()

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AddressSpeedDialType
                view = CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpAbbrSetting)
                CType(view, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpAbbrSetting).btnDelete_Acs.PerformClick()

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AddressGroupType
                view = CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpGroupSetting)
                CType(view, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpGroupSetting).btnDelete_Acs.PerformClick()

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AddressProgramType
                view = CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpProgramKeySetting)
                CType(view, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpProgramKeySetting).btnDelete_Acs.PerformClick()
            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AddressTitleType
                view = CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpTitleSetting)
                CType(view, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpTitleSetting).btnDelete_Acs.PerformClick()

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AddressTextType
                view = CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpTextSetting)
                CType(view, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpTextSetting).btnDelete_Acs.PerformClick()

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AddressPrefixSuffixType
                view = CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpPrefixSuffixSetting)
                CType(view, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpPrefixSuffixSetting).btnDelete_Acs.PerformClick()

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AuthModeServerType
                view = CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AuthSetting.MfpServerSetting)
                CType(view, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AuthSetting.MfpServerSetting).btnDelete_Acs.PerformClick()

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AddressPageName
                view = CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpPageNameSetting)
                CType(view, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpPageNameSetting).btnDelete_Acs.PerformClick()
        End Select
    End Sub

    ''' <summary>
    ''' コピー処理
    ''' </summary>
    Public Shared Sub CopyItem(ByVal targetView As AbstractMfpView, ByVal objFunctionTreeNodeType As CCtrPh10PluginTypes.FunctionTreeNodeType)
        Dim view As System.Windows.Forms.UserControl
        ' Handles five node types. The three address views copy by clicking btnCopy_Acs, which
        ' PerformClick gates on the button being visible and enabled. The account and user views
        ' instead call CopyProcess directly, with no button involved.
        Select Case objFunctionTreeNodeType

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AddressSpeedDialType
                view = CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpAbbrSetting)
                CType(view, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpAbbrSetting).btnCopy_Acs.PerformClick()

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AddressGroupType
                view = CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpGroupSetting)
                CType(view, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpGroupSetting).btnCopy_Acs.PerformClick()

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AddressProgramType
                view = CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpProgramKeySetting)
                CType(view, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpProgramKeySetting).btnCopy_Acs.PerformClick()

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AuthAccountType
                view = CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AuthSetting.MfpTrackSetting)
                CType(view, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AuthSetting.MfpTrackSetting).CopyProcess()
            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AuthUserType
                view = CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AuthSetting.MfpUserSetting)
                CType(view, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AuthSetting.MfpUserSetting).CopyProcess()

        End Select
    End Sub

    ''' <summary>
    ''' ペースト処理
    ''' </summary>
    Public Shared Sub PasteItem(ByVal targetView As AbstractMfpView, ByVal objFunctionTreeNodeType As CCtrPh10PluginTypes.FunctionTreeNodeType)
        Dim view As System.Windows.Forms.UserControl
        ' Mirrors CopyItem with the same five node types and the same split. The address views
        ' click btnPaste_Acs, while the account and user views call PasteProcess directly.
        Select Case objFunctionTreeNodeType

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AddressSpeedDialType
                view = CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpAbbrSetting)
                CType(view, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpAbbrSetting).btnPaste_Acs.PerformClick()

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AddressGroupType
                view = CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpGroupSetting)
                CType(view, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpGroupSetting).btnPaste_Acs.PerformClick()

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AddressProgramType
                view = CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpProgramKeySetting)
                CType(view, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpProgramKeySetting).btnPaste_Acs.PerformClick()

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AuthAccountType
                view = CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AuthSetting.MfpTrackSetting)
                CType(view, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AuthSetting.MfpTrackSetting).PasteProcess()
            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AuthUserType
                view = CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AuthSetting.MfpUserSetting)
                CType(view, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AuthSetting.MfpUserSetting).PasteProcess()

        End Select
    End Sub

    ''' <summary>
    ''' デフォルト設定処理
    ''' </summary>
    ''' <param name="targetView"></param>
    ''' <remarks></remarks>
    Public Shared Sub SetDefaultItem(ByVal targetView As AbstractMfpView, ByVal objFunctionTreeNodeType As CCtrPh10PluginTypes.FunctionTreeNodeType)
        ' Handles only three node types: title, text and authentication server. Each clicks that
        ' view's btnDefaultSetting_Acs, and other node types do nothing.
        Select Case objFunctionTreeNodeType
            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AddressTitleType
                CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpTitleSetting).btnDefaultSetting_Acs.PerformClick()
            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AddressTextType
                CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpTextSetting).btnDefaultSetting_Acs.PerformClick()
            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AuthModeServerType
                CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AuthSetting.MfpServerSetting).btnDefaultSetting_Acs.PerformClick()
        End Select
    End Sub

    ''' <summary>
    ''' 画面更新　FunctionTreeNodeType.AddressRootType
    ''' </summary>
    ''' <param name="targetView"></param>
    ''' <remarks></remarks>
    Public Shared Sub DataViewAddress(ByVal targetView As AbstractMfpView)
        ' Unconditionally casts to MfpAddressInfo, the view CreateView builds for AddressRootType,
        ' and asks it to redisplay its data with DispData.
        CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpAddressInfo).DispData()
    End Sub

    ''' <summary>
    ''' ListView更新　ｱﾄﾞﾚｽﾍ?Web登録
    ''' </summary>
    ''' <param name="targetView"></param>
    ''' <remarks></remarks>
    Public Shared Sub ListViewAbbr(ByVal targetView As AbstractMfpView, ByVal blnImport As Boolean)
        ' blnImport is passed unchanged to the speed dial view's DispListView; what it changes is
        ' decided there. The cast is unconditional.
        CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpAbbrSetting).DispListView(blnImport)
    End Sub

    ''' <summary>
    ''' ListView更新　ｱｶｳﾝﾄ
    ''' </summary>
    ''' <param name="targetView"></param>
    ''' <remarks></remarks>
    Public Shared Sub ListViewTrack(ByVal targetView As AbstractMfpView)
        ' Redraws the account list. The view must be MfpTrackSetting.
        CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AuthSetting.MfpTrackSetting).DispListView()
    End Sub

    ''' <summary>
    ''' ListView更新　ﾕｰｻﾞ
    ''' </summary>
    ''' <param name="targetView"></param>
    ''' <remarks></remarks>
    Public Shared Sub ListViewUser(ByVal targetView As AbstractMfpView)
        ' Redraws the user list. The view must be MfpUserSetting.
        CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AuthSetting.MfpUserSetting).DispListView()
    End Sub

    ''' <summary>
    ''' ListView更新　ｸﾞﾙｰﾌﾟ
    ''' </summary>
    ''' <param name="targetView"></param>
    ''' <remarks></remarks>
    Public Shared Sub ListViewGroupAbbr(ByVal targetView As AbstractMfpView)
        ' Redraws the group list. The view must be MfpGroupSetting.
        CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpGroupSetting).DispListView()
    End Sub

    ''' <summary>
    ''' ListView更新　ﾌﾟﾛｸﾞﾗﾑｷー
    ''' </summary>
    ''' <param name="targetView"></param>
    ''' <remarks></remarks>
    Public Shared Sub ListViewProgramKey(ByVal targetView As AbstractMfpView)
        ' Redraws the program key list. The view must be MfpProgramKeySetting.
        CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpProgramKeySetting).DispListView()
    End Sub

    ''' <summary>
    ''' 空き容量の計算取得
    ''' </summary>
    ''' <param name="targetView"></param>
    ''' <remarks></remarks>
    Public Shared Function AllEmptyCountAbbr(ByVal targetView As AbstractMfpView) As Integer
        ' Returns GetAllEmptyCount from the speed dial view unchanged. The count is worked out
        ' entirely in MfpAbbrSetting.
        Return CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpAbbrSetting).GetAllEmptyCount
    End Function

    ''' <summary>
    ''' 空き容量の計算取得
    ''' </summary>
    ''' <param name="targetView"></param>
    ''' <remarks></remarks>
    Public Shared Function LaterEmptyCountAbbr(ByVal targetView As AbstractMfpView) As Integer
        ' Companion to AllEmptyCountAbbr that reads GetLaterEmptyCount instead. The two members
        ' are distinct, so callers must pick the one they mean.
        Return CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpAbbrSetting).GetLaterEmptyCount
    End Function

    ''' <summary>
    ''' 選択行を取得します。
    ''' </summary>
    ''' <param name="targetView"></param>
    ''' <remarks></remarks>
    Public Shared Function GetSelectRowAbbr(ByVal targetView As AbstractMfpView) As Integer
        ' Reads the selected row from the speed dial view. The selected row is a separate member
        ' from the focused row returned by GetFocusRowAbbr, so the two values need not agree.
        Return CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpAbbrSetting).GetSelectRow
    End Function

    ''' <summary>
    ''' 指定したRowのカレントを設定します。
    ''' </summary>
    ''' <param name="targetView"></param>
    ''' <remarks></remarks>
    Public Shared Sub SetFocusRowAbbr(ByVal targetView As AbstractMfpView, ByVal intTargetRow As Integer)
        ' Passes intTargetRow straight to SetFocusRow with no range check here. Any bounds
        ' handling belongs to MfpAbbrSetting.
        CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpAbbrSetting).SetFocusRow(intTargetRow)
    End Sub

    ''' <summary>
    ''' カレントのRowを取得します。
    ''' </summary>
    ''' <param name="targetView"></param>
    ''' <remarks></remarks>
    Public Shared Function GetFocusRowAbbr(ByVal targetView As AbstractMfpView) As Integer
        ' Reads back the focused row that SetFocusRowAbbr sets, through GetFocusRow.
        Return CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpAbbrSetting).GetFocusRow()
    End Function

    ''' <summary>
    ''' 空き容量の計算取得
    ''' </summary>
    ''' <param name="targetView"></param>
    ''' <remarks></remarks>
    Public Shared Function AllEmptyCountAbbr4Import(ByVal targetView As AbstractMfpView) As Integer
        ' Import-named counterpart of AllEmptyCountAbbr. It reads GetAllEmptyCount4Imports rather
        ' than GetAllEmptyCount.
        Return CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpAbbrSetting).GetAllEmptyCount4Imports
    End Function

    ''' <summary>
    ''' 空き容量の計算取得
    ''' </summary>
    ''' <param name="targetView"></param>
    ''' <remarks></remarks>
    Public Shared Function LaterEmptyCountAbbr4Import(ByVal targetView As AbstractMfpView) As Integer
        ' Import-named counterpart of LaterEmptyCountAbbr. It reads GetLaterEmptyCount4Imports.
        Return CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpAbbrSetting).GetLaterEmptyCount4Imports
    End Function

    ''' <summary>
    ''' 各ViewのExcel出力用のTempへのリフレッシュ
    ''' </summary>
    ''' <param name="targetView"></param>
    ''' <param name="_DeviceInfo"></param>
    ''' <remarks></remarks>
    Public Shared Sub RefreshtoTemplate(ByVal targetView As AbstractMfpView, ByVal _DeviceInfo As DataObjectV511s.CDevice)
        ' Despite its general name, this works only on MfpAuthProhibitionSetting, the
        ' AuthProhibitionSetting view; any other view raises InvalidCastException. The device
        ' object is passed in explicitly, not taken from the view's m_DeviceInfo field.
        CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AuthSetting.MfpAuthProhibitionSetting).Refresh2Temp(_DeviceInfo)
    End Sub

    ''' <summary>
    ''' ListView更新　プログラムキーページ名
    ''' </summary>
    ''' <param name="targetView"></param>
    ''' <remarks></remarks>
    Public Shared Sub ListViewProgramPageName(ByVal targetView As AbstractMfpView)
        ' Redraws the page name list. The view must be MfpPageNameSetting.
        CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpPageNameSetting).DispListView()
    End Sub

    ''' <summary>
    ''' ListView更新　テキスト
    ''' </summary>
    ''' <param name="targetView"></param>
    ''' <remarks></remarks>
    Public Shared Sub ListViewTextSetting(ByVal targetView As AbstractMfpView)
        ' Redraws the text list. The view must be MfpTextSetting.
        CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpTextSetting).DispListView()
    End Sub

    ''' <summary>
    ''' ListView更新　ｶﾀﾛｸﾞ項目名
    ''' </summary>
    ''' <param name="targetView"></param>
    ''' <remarks></remarks>
    Public Shared Sub ListViewTitleSetting(ByVal targetView As AbstractMfpView)
        ' Redraws the title list. The view must be MfpTitleSetting.
        CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpTitleSetting).DispListView()
    End Sub

    ''' <summary>
    ''' ListView更新　プレフィックスサフィックス
    ''' </summary>
    ''' <param name="targetView"></param>
    ''' <remarks></remarks>
    Public Shared Sub ListViewPrefixSuffix(ByVal targetView As AbstractMfpView)
        ' Redraws the prefix/suffix list. The view must be MfpPrefixSuffixSetting.
        CType(targetView, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpPrefixSuffixSetting).DispListView()
    End Sub


#End Region

    ''' <summary>
    ''' Delegate type for a parameterless Sub with no result. It is nested in this class, so outside
    ''' code refers to it as AbstractMfpView.SimpleDegate.
    ''' </summary>
    Public Delegate Sub SimpleDegate()
End Class
End Namespace
