Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent

Namespace GUI.MdiChild.AdminSetting.Network
''' <summary>
''' IPv6 page: automatic setting and the global, link-local and gateway addresses.
''' </summary>
Public Class MfpIpV6AddressInfo
    Inherits AbstractMfpView

    ''' <summary>
    ''' Set in myInit from DeviceDataB02.DeviceAdminSetting and lstSetting, then used for the rows,
    ''' the panel switch, change reporting and ReviewSubItem.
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
        ' Must precede myInit, which reads m_DeviceInfo and m_ParameterInfo inherited from the
        ' base class.
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        ' myInit hands the designer's lstSetting, ToolTip1 and title labels onward and docks the
        ' five ctlIpv6 controls, so they must exist first.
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
        Me.myControl.InitControl(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpV6AddressSettingType, m_ParameterInfo, Nothing)

        ' 各種コントロールの初期位置を合わせる
        Me.AllInitialize()

        ' List setup happens now; its five rows are added only when Load runs InitForm.
        Me.myControl.InitListView(22, False)

    End Sub

    ''' <summary>
    ''' リストビューのアイテムを初期化
    ''' </summary>
    Private Sub InitForm()
        ' One row per control in AllOff, in this order; a new IPv6 setting needs a row here plus
        ' entries in ObjectToGUI, GUIToObject, AllOff, AllInitialize and AddHandlerProcess.
        With Me.myControl
            .BeginUpdateListView()

            .CreateViewSubItem("ColumnName_Ipv6Auto", CConst.TypeAdminSetting.ctlIpv6Auto, myTypeList)
            .CreateViewSubItem("ColumnName_Ipv6GlobalAddress", CConst.TypeAdminSetting.ctlIpv6GlobalAddress, myTypeList)
            ' Example: the prefix length is the third call, index 2, so clicking the third row
            ' shows ctlIpv6PrefixLength through VisibleTargetPanel.
            .CreateViewSubItem("ColumnName_Ipv6PrefixLength", CConst.TypeAdminSetting.ctlIpv6PrefixLength, myTypeList)
            .CreateViewSubItem("ColumnName_Ipv6LinkLocalAddress", CConst.TypeAdminSetting.ctlIpv6LinkLocalAddress, myTypeList)
            .CreateViewSubItem("ColumnName_Ipv6GatewayAddress", CConst.TypeAdminSetting.ctlIpv6GatewayAddress, myTypeList)

            .EndUpdateListView()
        End With
    End Sub

    ''' <summary>
    ''' 機器情報を表示
    ''' </summary>
    Private Sub ObjectToGUI()
        ' Every value comes from TcpipGeneral.Ipv6Address of DeviceData, while CControl was built
        ' from DeviceDataB02.
        With m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipv6Address
            ctlIpv6Auto.SetData(.IsAuto)
            ctlIpv6GlobalAddress.SetData(.GlobalAddress)
            ' The prefix length is held apart from the global address and has its own row and
            ' control.
            ctlIpv6PrefixLength.SetData(.PrefixLength)
            ctlIpv6LinkLocalAddress.SetData(.LinkLocalAddress)
            ctlIpv6GatewayAddress.SetData(.GatewayAddress)
        End With
        ' Values are loaded before the handlers are attached, so loading flags nothing as edited.
        InitForm()

        ' Handlers are attached once the rows exist; each later DataChanged goes to
        ' DataChengedProcess with its own setting type.
        AddHandlerProcess()
    End Sub

    ''' <summary>
    ''' GUIの情報を機器情報に変換して返す
    ''' </summary>
    Public Sub GUIToObject(ByRef objDeviceAdminSetting As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceAdminSetting)
        ' Writes the five values into the Ipv6Address of the caller's object at the paths
        ' ObjectToGUI read, so the two lists must stay in step.
        With objDeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipv6Address
            ctlIpv6Auto.GetData(.IsAuto)
            ctlIpv6GlobalAddress.GetData(.GlobalAddress)
            ctlIpv6PrefixLength.GetData(.PrefixLength)
            ctlIpv6LinkLocalAddress.GetData(.LinkLocalAddress)
            ctlIpv6GatewayAddress.GetData(.GatewayAddress)
        End With
    End Sub

    ''' <summary>
    ''' ListView内で選択中の項目が変わったときの処理を行う
    ''' </summary>
    Private Sub lstSetting_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles lstSetting.SelectedIndexChanged

        ' Clearing the selection also raises this event with Count 0; the check skips it so the
        ' panel on show stays. Only the first selected index is used.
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
        ' All five panels are hidden before VisibleTargetPanel shows the chosen one; one left out
        ' here would stay on screen with it.
        Me.ctlIpv6Auto.Visible = False
        Me.ctlIpv6GlobalAddress.Visible = False
        Me.ctlIpv6PrefixLength.Visible = False
        Me.ctlIpv6LinkLocalAddress.Visible = False
        Me.ctlIpv6GatewayAddress.Visible = False
    End Sub

    ''' <summary>
    ''' ユーザコントロール初期位置設定
    ''' </summary>
    Private Sub AllInitialize()
        ' Docking each to Fill makes the panels take their container's whole area, so Visible
        ' alone picks which is seen.
        Me.ctlIpv6Auto.Dock = DockStyle.Fill
        Me.ctlIpv6GlobalAddress.Dock = DockStyle.Fill
        Me.ctlIpv6PrefixLength.Dock = DockStyle.Fill
        Me.ctlIpv6LinkLocalAddress.Dock = DockStyle.Fill
        Me.ctlIpv6GatewayAddress.Dock = DockStyle.Fill
    End Sub

    ''' <summary>
    ''' ユーザコントロールのイベントをハンドリングするイベントハンドラをアドオン
    ''' </summary>
    Private Sub AddHandlerProcess()
        ' Bound here instead of with Handles so changes count only from the moment ObjectToGUI
        ' calls this.
        AddHandler ctlIpv6Auto.DataChanged, AddressOf ctlIpv6Auto_DataChanged
        AddHandler ctlIpv6GlobalAddress.DataChanged, AddressOf ctlIpv6GlobalAddress_DataChanged
        AddHandler ctlIpv6PrefixLength.DataChanged, AddressOf ctlIpv6PrefixLength_DataChanged
        AddHandler ctlIpv6LinkLocalAddress.DataChanged, AddressOf ctlIpv6LinkLocalAddress_DataChanged
        AddHandler ctlIpv6GatewayAddress.DataChanged, AddressOf ctlIpv6GatewayAddress_DataChanged
    End Sub

    ''' <summary>
    ''' Each handler below passes its control's own TypeAdminSetting member; a mismatched pair would
    ''' report the change for the wrong setting.
    ''' </summary>
    Private Sub ctlIpv6Auto_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIpv6Auto, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlIpv6GlobalAddress_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIpv6GlobalAddress, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlIpv6PrefixLength_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIpv6PrefixLength, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlIpv6LinkLocalAddress_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIpv6LinkLocalAddress, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlIpv6GatewayAddress_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIpv6GatewayAddress, m_ParameterInfo, m_DeviceInfo)
    End Sub

#End Region

    ''' <summary>
    ''' The device values are loaded when the control is loaded.
    ''' </summary>
    Private Sub MfpIpV6AddressInfo_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles MyBase.Load

        ' Also builds the list rows and binds change handlers, in that order after the values.
        Me.ObjectToGUI()
    End Sub

    Public Function ReviewSubItem() As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag
        ' Returns CControl's edit flag for this page; -1 matches the last constructor argument in
        ' myInit.
        Return Me.myControl.ReviewSubItem(-1)
    End Function

End Class
End Namespace
