Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent

Namespace GUI.MdiChild.AdminSetting.Network
''' <summary>
''' SNMP page: versions, port, communities, context name and the SNMPv3 users.
''' </summary>
Public Class MfpSnmpSetting
    Inherits AbstractMfpView

    ''' <summary>
    ''' Built once in myInit during construction and shared by InitForm, the selection handler, the
    ''' fourteen DataChanged handlers and ReviewSubItem.
    ''' </summary>
    Private myControl As CControl
    ''' <summary>
    ''' Read by the selection handler with the selected row's index, in the order of the
    ''' CreateViewSubItem calls in InitForm.
    ''' </summary>
    Private myTypeList() As CConst.TypeAdminSetting

    ''' <summary>
    ''' イニシャライズ処理
    ''' </summary>
    Public Sub New(ByVal _DeviceManagementInfo As Global.DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
        ByVal _DeviceInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice, _
        ByVal _ParameterInfo As CParameterInfo)
        ' The base class gets the device and parameter info before myInit, which reads
        ' m_DeviceInfo and m_ParameterInfo.
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        ' Has to precede myInit, which uses lstSetting, ToolTip1, the labels and the fourteen SNMP
        ' controls created here.
        Me.InitializeComponent()
        Me.myInit()
    End Sub

    ''' <summary>
    ''' イニシャライズ処理
    ''' </summary>
    Private Sub myInit()
        ' コントロールクラスのインスタンス生成
        Me.myControl = New CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, _
                                     Me.lstSetting, Me.m_ParameterInfo, -1)

        ' フォームにスタイルを適用
        CFormUtility.SetControlStyle(Me, Me.ToolTip1)

        ' フォームコントロールの初期化
        CTitle.InitPanel(Me.lblName, Me.lblTitle_Acs, Me.lblDetail)

        ' 各コントロールを定義情報で初期化する
        Me.myControl.InitControl(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSnmpType, m_ParameterInfo, m_DeviceInfo)

        ' 各種コントロールの初期位置を合わせる
        Me.AllInitialize()

        ' Runs after InitControl, which on this page receives m_DeviceInfo where the RAW and SMB
        ' pages pass Nothing. The rows themselves come later, from InitForm.
        Me.myControl.InitListView(22, False)

    End Sub

    ''' <summary>
    ''' リストビューのアイテムを初期化
    ''' </summary>
    Private Sub InitForm()
        With Me.myControl
            ' Opens the update bracket closed by EndUpdateListView. All fourteen rows must be
            ' created inside it.
            .BeginUpdateListView()

            ' Row index follows call order. Index 0 opens ctlSnmpEnable, index 4 opens
            ' ctlSnmpUdpPortNo, and index 13 opens ctlV3Encryption. Moving a line here changes
            ' which control each row shows.
            .CreateViewSubItem("ColumnName_SnmpEnable", CConst.TypeAdminSetting.ctlSnmpEnable, myTypeList)
            .CreateViewSubItem("ColumnName_SnmpV1V2", CConst.TypeAdminSetting.ctlSnmpV1V2, myTypeList)
            .CreateViewSubItem("ColumnName_SnmpV3", CConst.TypeAdminSetting.ctlSnmpV3, myTypeList)
            .CreateViewSubItem("ColumnName_SnmpV1", CConst.TypeAdminSetting.ctlSnmpV1, myTypeList)
            .CreateViewSubItem("ColumnName_SnmpUdpPortNo", CConst.TypeAdminSetting.ctlSnmpUdpPortNo, myTypeList)
            .CreateViewSubItem("ColumnName_SnmpWriteCommunityPermission", CConst.TypeAdminSetting.ctlSnmpWriteCommunityPermission, myTypeList)
            .CreateViewSubItem("ColumnName_SnmpReadCommunityName", CConst.TypeAdminSetting.ctlSnmpReadCommunityName, myTypeList)
            .CreateViewSubItem("ColumnName_SnmpWriteCommunityName", CConst.TypeAdminSetting.ctlSnmpWriteCommunityName, myTypeList)
            .CreateViewSubItem("ColumnName_SnmpContextName", CConst.TypeAdminSetting.ctlSnmpContextName, myTypeList)
            .CreateViewSubItem("ColumnName_SnmpDiscoveryUser", CConst.TypeAdminSetting.ctlSnmpDiscoveryUser, myTypeList)
            .CreateViewSubItem("ColumnName_SnmpReadUserName", CConst.TypeAdminSetting.ctlSnmpReadUserName, myTypeList)
            .CreateViewSubItem("ColumnName_SnmpWriteUserName", CConst.TypeAdminSetting.ctlSnmpWriteUserName, myTypeList)
            ' The column key says SnmpV3AuthType while the type is ctlV3AuthType. The row is tied
            ' to the control only by the constant passed here, not by the key text.
            .CreateViewSubItem("ColumnName_SnmpV3AuthType", CConst.TypeAdminSetting.ctlV3AuthType, myTypeList)
            .CreateViewSubItem("ColumnName_SnmpV3Encryption", CConst.TypeAdminSetting.ctlV3Encryption, myTypeList)

            .EndUpdateListView()
        End With
    End Sub

    ''' <summary>
    ''' 機器情報を表示
    ''' </summary>
    Private Sub ObjectToGUI()
        ' Reads from DeviceData, while myControl works over the DeviceDataB02 admin setting given
        ' in myInit.
        With m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Snmp
            ctlSnmpEnable.SetData(.IsEnable)
            ctlSnmpV1V2.SetData(.IsEnableSnmpV1V2)
            ctlSnmpV3.SetData(.IsEnableSnmpV3)
            ctlSnmpV1.SetData(.IsEnableSnmpV1)
            ctlSnmpUdpPortNo.SetData(.UdpPortNo)
            ctlSnmpWriteCommunityPermission.SetData(.IsWriteCommunityPermission)
            ' Communities are picked by the access-right strings "ReadOnly" and "ReadWrite". The
            ' user lines below use the same strings as access types in UserList.
            ctlSnmpReadCommunityName.SetData(.CommunityList.GetItemByAccessRight("ReadOnly").CommunityName)
            ctlSnmpWriteCommunityName.SetData(.CommunityList.GetItemByAccessRight("ReadWrite").CommunityName)
            ctlSnmpContextName.SetData(.ContextName)
            ' The discovery user control takes two values: the flag from the Snmp object and the
            ' user name from the "Discovery" entry of UserList.
            ctlSnmpDiscoveryUser.SetData(.IsEnableDiscoveryUser, .UserList.GetItemByAccessType("Discovery").UserName)
            ' The security level comes from the Snmp object. The other five values come from the
            ' "ReadOnly" user entry, each through its own GetItemByAccessType lookup.
            ctlSnmpReadUserName.SetData(.ReadUserSecurityLevel, .UserList.GetItemByAccessType("ReadOnly").UserName, .UserList.GetItemByAccessType("ReadOnly").IsEnableAuthPassword, .UserList.GetItemByAccessType("ReadOnly").AuthPassword, .UserList.GetItemByAccessType("ReadOnly").IsEnablePrivacyPassword, .UserList.GetItemByAccessType("ReadOnly").PrivacyPassword)
            ' Same six-value layout as the read user, with the level from WriteUserSecurityLevel
            ' and the rest from the "ReadWrite" entry.
            ctlSnmpWriteUserName.SetData(.WriteUserSecurityLevel, .UserList.GetItemByAccessType("ReadWrite").UserName, .UserList.GetItemByAccessType("ReadWrite").IsEnableAuthPassword, .UserList.GetItemByAccessType("ReadWrite").AuthPassword, .UserList.GetItemByAccessType("ReadWrite").IsEnablePrivacyPassword, .UserList.GetItemByAccessType("ReadWrite").PrivacyPassword)
            ctlV3AuthType.SetData(.Snmpv3AuthType)
            ctlV3Encryption.SetData(.Snmpv3Encryption)
        End With
        ' Values are loaded before the handlers are attached, so loading flags nothing as edited.
        InitForm()

        ' Subscribes the fourteen handlers after SetData and InitForm. A repeated call would
        ' attach a second handler to each control, since nothing here removes them.
        AddHandlerProcess()
    End Sub

    ''' <summary>
    ''' GUIの情報を機器情報に変換して返す
    ''' </summary>
    Public Sub GUIToObject(ByRef objDeviceAdminSetting As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceAdminSetting)
        ' Writes the controls back into the caller's object along the same paths and keys that
        ' ObjectToGUI read. Only members are changed, not the ByRef reference.
        With objDeviceAdminSetting.NetworkSetting.Snmp
            ctlSnmpEnable.GetData(.IsEnable)
            ctlSnmpV1V2.GetData(.IsEnableSnmpV1V2)
            ctlSnmpV3.GetData(.IsEnableSnmpV3)
            ctlSnmpV1.GetData(.IsEnableSnmpV1)
            ctlSnmpUdpPortNo.GetData(.UdpPortNo)
            ctlSnmpWriteCommunityPermission.GetData(.IsWriteCommunityPermission)
            ctlSnmpReadCommunityName.GetData(.CommunityList.GetItemByAccessRight("ReadOnly").CommunityName)
            ctlSnmpWriteCommunityName.GetData(.CommunityList.GetItemByAccessRight("ReadWrite").CommunityName)
            ctlSnmpContextName.GetData(.ContextName)
            ' Same two targets as in ObjectToGUI: the flag on Snmp and the name on the "Discovery"
            ' user entry.
            ctlSnmpDiscoveryUser.GetData(.IsEnableDiscoveryUser, .UserList.GetItemByAccessType("Discovery").UserName)
            ' GetData takes ten values where SetData took six. CurrentAuthPassword,
            ' AuthPasswordRe, CurrentPrivacyPassword and PrivacyPasswordRe are not passed to
            ' SetData in ObjectToGUI, so this page never loads them into the control.
            ctlSnmpReadUserName.GetData(.ReadUserSecurityLevel, .UserList.GetItemByAccessType("ReadOnly").UserName, .UserList.GetItemByAccessType("ReadOnly").IsEnableAuthPassword, .UserList.GetItemByAccessType("ReadOnly").AuthPassword, .UserList.GetItemByAccessType("ReadOnly").CurrentAuthPassword, .UserList.GetItemByAccessType("ReadOnly").AuthPasswordRe, .UserList.GetItemByAccessType("ReadOnly").IsEnablePrivacyPassword, .UserList.GetItemByAccessType("ReadOnly").PrivacyPassword, .UserList.GetItemByAccessType("ReadOnly").CurrentPrivacyPassword, .UserList.GetItemByAccessType("ReadOnly").PrivacyPasswordRe)
            ' Mirrors the read-user line for the "ReadWrite" entry, with WriteUserSecurityLevel as
            ' the first argument and the same four extra password fields.
            ctlSnmpWriteUserName.GetData(.WriteUserSecurityLevel, .UserList.GetItemByAccessType("ReadWrite").UserName, .UserList.GetItemByAccessType("ReadWrite").IsEnableAuthPassword, .UserList.GetItemByAccessType("ReadWrite").AuthPassword, .UserList.GetItemByAccessType("ReadWrite").CurrentAuthPassword, .UserList.GetItemByAccessType("ReadWrite").AuthPasswordRe, .UserList.GetItemByAccessType("ReadWrite").IsEnablePrivacyPassword, .UserList.GetItemByAccessType("ReadWrite").PrivacyPassword, .UserList.GetItemByAccessType("ReadWrite").CurrentPrivacyPassword, .UserList.GetItemByAccessType("ReadWrite").PrivacyPasswordRe)
            ctlV3AuthType.GetData(.Snmpv3AuthType)
            ctlV3Encryption.GetData(.Snmpv3Encryption)
        End With
    End Sub

    ''' <summary>
    ''' ListView内で選択中の項目が変わったときの処理を行う
    ''' </summary>
    Private Sub lstSetting_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles lstSetting.SelectedIndexChanged

        ' Skips the event raised when the selection is cleared, when SelectedIndices is empty and
        ' index 0 cannot be read. The current panel then stays visible.
        If Me.lstSetting.SelectedIndices.Count > 0 Then
            ' 全てのユーザコントロールを非表示にする
            AllOff()
            ' リストが選択されたのでユーザコントロールを表示する処理を実行
            Me.myControl.VisibleTargetPanel(Me.myTypeList(Me.lstSetting.SelectedIndices(0)))

        End If
    End Sub

#Region " GUIの値が変わった時に機器情報に値を設定する処理 "

    ''' <summary>
    ''' ユーザコントロール表示OFF
    ''' </summary>
    Private Sub AllOff()
        ' Clears the visibility of all fourteen controls before one is shown. Any control missing
        ' from this list would remain on screen beneath the newly selected one.
        Me.ctlSnmpEnable.Visible = False
        Me.ctlSnmpV1V2.Visible = False
        Me.ctlSnmpV3.Visible = False
        Me.ctlSnmpV1.Visible = False
        Me.ctlSnmpUdpPortNo.Visible = False
        Me.ctlSnmpWriteCommunityPermission.Visible = False
        Me.ctlSnmpReadCommunityName.Visible = False
        Me.ctlSnmpWriteCommunityName.Visible = False
        Me.ctlSnmpContextName.Visible = False
        Me.ctlSnmpDiscoveryUser.Visible = False
        Me.ctlSnmpReadUserName.Visible = False
        Me.ctlSnmpWriteUserName.Visible = False
        Me.ctlV3AuthType.Visible = False
        Me.ctlV3Encryption.Visible = False
    End Sub

    ''' <summary>
    ''' ユーザコントロール初期位置設定
    ''' </summary>
    Private Sub AllInitialize()
        ' Each control fills its container, so only the Visible flags decide which one the user
        ' sees.
        Me.ctlSnmpEnable.Dock = DockStyle.Fill
        Me.ctlSnmpV1V2.Dock = DockStyle.Fill
        Me.ctlSnmpV3.Dock = DockStyle.Fill
        Me.ctlSnmpV1.Dock = DockStyle.Fill
        Me.ctlSnmpUdpPortNo.Dock = DockStyle.Fill
        Me.ctlSnmpWriteCommunityPermission.Dock = DockStyle.Fill
        Me.ctlSnmpReadCommunityName.Dock = DockStyle.Fill
        Me.ctlSnmpWriteCommunityName.Dock = DockStyle.Fill
        Me.ctlSnmpContextName.Dock = DockStyle.Fill
        Me.ctlSnmpDiscoveryUser.Dock = DockStyle.Fill
        Me.ctlSnmpReadUserName.Dock = DockStyle.Fill
        Me.ctlSnmpWriteUserName.Dock = DockStyle.Fill
        Me.ctlV3AuthType.Dock = DockStyle.Fill
        Me.ctlV3Encryption.Dock = DockStyle.Fill
    End Sub

    ''' <summary>
    ''' ユーザコントロールのイベントをハンドリングするイベントハンドラをアドオン
    ''' </summary>
    Private Sub AddHandlerProcess()
        ' Without a Handles clause, the handlers below fire only once these lines have run.
        ' ObjectToGUI therefore sets the initial values without triggering DataChengedProcess.
        AddHandler ctlSnmpEnable.DataChanged, AddressOf ctlSnmpEnable_DataChanged
        AddHandler ctlSnmpV1V2.DataChanged, AddressOf ctlSnmpV1V2_DataChanged
        AddHandler ctlSnmpV3.DataChanged, AddressOf ctlSnmpV3_DataChanged
        AddHandler ctlSnmpV1.DataChanged, AddressOf ctlSnmpV1_DataChanged
        AddHandler ctlSnmpUdpPortNo.DataChanged, AddressOf ctlSnmpUdpPortNo_DataChanged
        AddHandler ctlSnmpWriteCommunityPermission.DataChanged, AddressOf ctlSnmpWriteCommunityPermission_DataChanged
        AddHandler ctlSnmpReadCommunityName.DataChanged, AddressOf ctlSnmpReadCommunityName_DataChanged
        AddHandler ctlSnmpWriteCommunityName.DataChanged, AddressOf ctlSnmpWriteCommunityName_DataChanged
        AddHandler ctlSnmpContextName.DataChanged, AddressOf ctlSnmpContextName_DataChanged
        AddHandler ctlSnmpDiscoveryUser.DataChanged, AddressOf ctlSnmpDiscoveryUser_DataChanged
        AddHandler ctlSnmpReadUserName.DataChanged, AddressOf ctlSnmpReadUserName_DataChanged
        AddHandler ctlSnmpWriteUserName.DataChanged, AddressOf ctlSnmpWriteUserName_DataChanged
        AddHandler ctlV3AuthType.DataChanged, AddressOf ctlV3AuthType_DataChanged
        AddHandler ctlV3Encryption.DataChanged, AddressOf ctlV3Encryption_DataChanged
    End Sub

    ''' <summary>
    ''' sender and e are not used. Each handler tells DataChengedProcess which setting changed only
    ''' through the constant it passes, along with m_ParameterInfo and m_DeviceInfo.
    ''' </summary>
    Private Sub ctlSnmpEnable_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlSnmpEnable, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlSnmpV1V2_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlSnmpV1V2, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlSnmpV3_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlSnmpV3, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlSnmpV1_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlSnmpV1, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlSnmpUdpPortNo_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlSnmpUdpPortNo, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlSnmpWriteCommunityPermission_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlSnmpWriteCommunityPermission, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlSnmpReadCommunityName_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlSnmpReadCommunityName, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlSnmpWriteCommunityName_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlSnmpWriteCommunityName, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlSnmpContextName_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlSnmpContextName, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlSnmpDiscoveryUser_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlSnmpDiscoveryUser, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' The read-user control carries six values in and ten out, but a change reports a single
    ''' constant for the whole control.
    ''' </summary>
    Private Sub ctlSnmpReadUserName_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlSnmpReadUserName, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlSnmpWriteUserName_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlSnmpWriteUserName, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlV3AuthType_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlV3AuthType, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlV3Encryption_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlV3Encryption, m_ParameterInfo, m_DeviceInfo)
    End Sub

#End Region

    ''' <summary>
    ''' The device values are loaded when the control is loaded.
    ''' </summary>
    Private Sub MfpSnmpSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles MyBase.Load

        ' Load drives ObjectToGUI, which in turn fills values, builds rows and attaches handlers.
        Me.ObjectToGUI()
    End Sub

    Public Function ReviewSubItem() As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag
        ' Forwards the same -1 used in the CControl constructor and returns the EEditFlag from
        ' myControl unchanged.
        Return Me.myControl.ReviewSubItem(-1)
    End Function

End Class
End Namespace
