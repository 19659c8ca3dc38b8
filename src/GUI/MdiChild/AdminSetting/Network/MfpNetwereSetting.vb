Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent

Namespace GUI.MdiChild.AdminSetting.Network
''' <summary>
''' NetWare page: IPX, frame type, print mode and the first print server and printer entries.
''' </summary>
Public Class MfpNetwereSetting
    Inherits AbstractMfpView

    ''' <summary>
    ''' Created in myInit and used afterwards by InitForm, the selection handler, every DataChanged
    ''' handler and ReviewSubItem; none of them can run before myInit.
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
        ' The base class receives the arguments, and myInit relies on m_DeviceInfo and
        ' m_ParameterInfo being available afterwards.
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        ' The designer code must create lstSetting, the labels and the thirteen setting controls
        ' before myInit touches them.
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
        Me.myControl.InitControl(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminNetWareType, m_ParameterInfo, Nothing)

        ' 各種コントロールの初期位置を合わせる
        Me.AllInitialize()

        ' Prepares the list view once the panels are docked. Rows are not added until ObjectToGUI
        ' calls InitForm at Load.
        Me.myControl.InitListView(22, False)

    End Sub

    ''' <summary>
    ''' リストビューのアイテムを初期化
    ''' </summary>
    Private Sub InitForm()
        With Me.myControl
            ' Keep CreateViewSubItem calls between this call and EndUpdateListView.
            .BeginUpdateListView()

            ' Row index follows call order. Of these 13 rows, index 0 shows ctlIPXSettingEnable,
            ' index 4 shows ctlPServerServerName and index 11 shows ctlNPrinterPrinterName.
            .CreateViewSubItem("ColumnName_IPXSettingEnable", CConst.TypeAdminSetting.ctlIPXSettingEnable, myTypeList)
            .CreateViewSubItem("ColumnName_NetworkSettingFrameType", CConst.TypeAdminSetting.ctlNetworkSettingFrameType, myTypeList)
            ' The row named ColumnName_UserAuthenticationSetting is bound in ObjectToGUI and
            ' GUIToObject to IsEnableAuthenticationSystem.
            .CreateViewSubItem("ColumnName_UserAuthenticationSetting", CConst.TypeAdminSetting.ctlUserAuthenticationSetting, myTypeList)
            .CreateViewSubItem("ColumnName_NetWarePrintMode", CConst.TypeAdminSetting.ctlNetWarePrintMode, myTypeList)
            ' The seven PServer rows from here on all edit fields of entry 0 in PServerList.
            .CreateViewSubItem("ColumnName_PServerServerName", CConst.TypeAdminSetting.ctlPServerServerName, myTypeList)
            .CreateViewSubItem("ColumnName_PServerPassword", CConst.TypeAdminSetting.ctlPServerPassword, myTypeList)
            .CreateViewSubItem("ColumnName_PServerQueueScanRate", CConst.TypeAdminSetting.ctlPServerQueueScanRate, myTypeList)
            .CreateViewSubItem("ColumnName_PServerMode", CConst.TypeAdminSetting.ctlPServerMode, myTypeList)
            .CreateViewSubItem("ColumnName_PServerFileServer", CConst.TypeAdminSetting.ctlPServerFileServer, myTypeList)
            .CreateViewSubItem("ColumnName_PServerNdsContext", CConst.TypeAdminSetting.ctlPServerNdsContext, myTypeList)
            .CreateViewSubItem("ColumnName_PServerNdsTree", CConst.TypeAdminSetting.ctlPServerNdsTree, myTypeList)
            .CreateViewSubItem("ColumnName_NPrinterPrinterName", CConst.TypeAdminSetting.ctlNPrinterPrinterName, myTypeList)
            ' Last row, index 12 in the selection handler.
            .CreateViewSubItem("ColumnName_NPrinterPrinterNo", CConst.TypeAdminSetting.ctlNPrinterPrinterNo, myTypeList)

            .EndUpdateListView()
        End With
    End Sub

    ''' <summary>
    ''' 機器情報を表示
    ''' </summary>
    Private Sub ObjectToGUI()
        ' Reads from DeviceData, whereas myControl was built over DeviceDataB02's admin setting.
        With m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.NetWare
            ctlIPXSettingEnable.SetData(.IsEnableIpx)
            ctlNetworkSettingFrameType.SetData(.FrameType)
            ctlUserAuthenticationSetting.SetData(.IsEnableAuthenticationSystem)
            ctlNetWarePrintMode.SetData(.PrintMode)
            ' PServerList must hold at least one entry. Otherwise this indexing fails before any
            ' later control is filled and before the rows and handlers are set up.
            ctlPServerServerName.SetData(.PServerList(0).Name)
            ctlPServerPassword.SetData(.PServerList(0).Password)
            ctlPServerQueueScanRate.SetData(.PServerList(0).QueueScanRate)
            ctlPServerMode.SetData(.PServerList(0).Mode)
            ctlPServerFileServer.SetData(.PServerList(0).FileServer)
            ctlPServerNdsContext.SetData(.PServerList(0).Context)
            ctlPServerNdsTree.SetData(.PServerList(0).Tree)
            ' NPrinterList has the same precondition: its entry at index 0 must exist.
            ctlNPrinterPrinterName.SetData(.NPrinterList(0).Name)
            ctlNPrinterPrinterNo.SetData(.NPrinterList(0).Number)
        End With
        ' Values are loaded before the handlers are attached, so loading flags nothing as edited.
        InitForm()

        ' Handlers are attached only after every SetData call above, and each one forwards its
        ' setting type to DataChengedProcess.
        AddHandlerProcess()
    End Sub

    ''' <summary>
    ''' GUIの情報を機器情報に変換して返す
    ''' </summary>
    Public Sub GUIToObject(ByRef objDeviceAdminSetting As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceAdminSetting)
        ' Fills the caller's object rather than m_DeviceInfo, in the same member order as
        ' ObjectToGUI. Keep the two lists in step when adding a setting.
        With objDeviceAdminSetting.NetworkSetting.NetWare
            ctlIPXSettingEnable.GetData(.IsEnableIpx)
            ctlNetworkSettingFrameType.GetData(.FrameType)
            ctlUserAuthenticationSetting.GetData(.IsEnableAuthenticationSystem)
            ctlNetWarePrintMode.GetData(.PrintMode)
            ' Writes back only into entry 0 of the caller's PServerList and NPrinterList, which
            ' must therefore exist. Later entries are not touched by this page.
            ctlPServerServerName.GetData(.PServerList(0).Name)
            ctlPServerPassword.GetData(.PServerList(0).Password)
            ctlPServerQueueScanRate.GetData(.PServerList(0).QueueScanRate)
            ctlPServerMode.GetData(.PServerList(0).Mode)
            ctlPServerFileServer.GetData(.PServerList(0).FileServer)
            ctlPServerNdsContext.GetData(.PServerList(0).Context)
            ctlPServerNdsTree.GetData(.PServerList(0).Tree)
            ctlNPrinterPrinterName.GetData(.NPrinterList(0).Name)
            ctlNPrinterPrinterNo.GetData(.NPrinterList(0).Number)
        End With
    End Sub

    ''' <summary>
    ''' ListView内で選択中の項目が変わったときの処理を行う
    ''' </summary>
    Private Sub lstSetting_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles lstSetting.SelectedIndexChanged

        ' Skips the event raised when the selection is cleared, which has no selected index.
        ' Otherwise the first selected index is looked up in myTypeList.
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
        ' All thirteen panels are hidden first. A control missing here would remain visible next
        ' to the one VisibleTargetPanel shows.
        Me.ctlIPXSettingEnable.Visible = False
        Me.ctlNetworkSettingFrameType.Visible = False
        Me.ctlUserAuthenticationSetting.Visible = False
        Me.ctlNetWarePrintMode.Visible = False
        Me.ctlPServerServerName.Visible = False
        Me.ctlPServerPassword.Visible = False
        Me.ctlPServerQueueScanRate.Visible = False
        Me.ctlPServerMode.Visible = False
        Me.ctlPServerFileServer.Visible = False
        Me.ctlPServerNdsContext.Visible = False
        Me.ctlPServerNdsTree.Visible = False
        Me.ctlNPrinterPrinterName.Visible = False
        Me.ctlNPrinterPrinterNo.Visible = False
    End Sub

    ''' <summary>
    ''' ユーザコントロール初期位置設定
    ''' </summary>
    Private Sub AllInitialize()
        ' Docked to fill the parent, so the panels overlap and only their Visible setting decides
        ' which one appears.
        Me.ctlIPXSettingEnable.Dock = DockStyle.Fill
        Me.ctlNetworkSettingFrameType.Dock = DockStyle.Fill
        Me.ctlUserAuthenticationSetting.Dock = DockStyle.Fill
        Me.ctlNetWarePrintMode.Dock = DockStyle.Fill
        Me.ctlPServerServerName.Dock = DockStyle.Fill
        Me.ctlPServerPassword.Dock = DockStyle.Fill
        Me.ctlPServerQueueScanRate.Dock = DockStyle.Fill
        Me.ctlPServerMode.Dock = DockStyle.Fill
        Me.ctlPServerFileServer.Dock = DockStyle.Fill
        Me.ctlPServerNdsContext.Dock = DockStyle.Fill
        Me.ctlPServerNdsTree.Dock = DockStyle.Fill
        Me.ctlNPrinterPrinterName.Dock = DockStyle.Fill
        Me.ctlNPrinterPrinterNo.Dock = DockStyle.Fill
    End Sub

    ''' <summary>
    ''' ユーザコントロールのイベントをハンドリングするイベントハンドラをアドオン
    ''' </summary>
    Private Sub AddHandlerProcess()
        ' Each control's DataChanged event is routed to its own handler, which carries that
        ' control's setting type.
        AddHandler ctlIPXSettingEnable.DataChanged, AddressOf ctlIPXSettingEnable_DataChanged
        AddHandler ctlNetworkSettingFrameType.DataChanged, AddressOf ctlNetworkSettingFrameType_DataChanged
        AddHandler ctlUserAuthenticationSetting.DataChanged, AddressOf ctlUserAuthenticationSetting_DataChanged
        AddHandler ctlNetWarePrintMode.DataChanged, AddressOf ctlNetWarePrintMode_DataChanged
        AddHandler ctlPServerServerName.DataChanged, AddressOf ctlPServerServerName_DataChanged
        AddHandler ctlPServerPassword.DataChanged, AddressOf ctlPServerPassword_DataChanged
        AddHandler ctlPServerQueueScanRate.DataChanged, AddressOf ctlPServerQueueScanRate_DataChanged
        AddHandler ctlPServerMode.DataChanged, AddressOf ctlPServerMode_DataChanged
        AddHandler ctlPServerFileServer.DataChanged, AddressOf ctlPServerFileServer_DataChanged
        AddHandler ctlPServerNdsContext.DataChanged, AddressOf ctlPServerNdsContext_DataChanged
        AddHandler ctlPServerNdsTree.DataChanged, AddressOf ctlPServerNdsTree_DataChanged
        AddHandler ctlNPrinterPrinterName.DataChanged, AddressOf ctlNPrinterPrinterName_DataChanged
        AddHandler ctlNPrinterPrinterNo.DataChanged, AddressOf ctlNPrinterPrinterNo_DataChanged
    End Sub

    ''' <summary>
    ''' The type passed must equal the one given to this control's row in InitForm.
    ''' </summary>
    Private Sub ctlIPXSettingEnable_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIPXSettingEnable, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlNetworkSettingFrameType_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlNetworkSettingFrameType, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' Uses ctlUserAuthenticationSetting's type, although the bound member is
    ''' IsEnableAuthenticationSystem.
    ''' </summary>
    Private Sub ctlUserAuthenticationSetting_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlUserAuthenticationSetting, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlNetWarePrintMode_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlNetWarePrintMode, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlPServerServerName_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlPServerServerName, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlPServerPassword_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlPServerPassword, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlPServerQueueScanRate_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlPServerQueueScanRate, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlPServerMode_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlPServerMode, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlPServerFileServer_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlPServerFileServer, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlPServerNdsContext_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlPServerNdsContext, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlPServerNdsTree_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlPServerNdsTree, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlNPrinterPrinterName_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlNPrinterPrinterName, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlNPrinterPrinterNo_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlNPrinterPrinterNo, m_ParameterInfo, m_DeviceInfo)
    End Sub

#End Region

    ''' <summary>
    ''' The device values are loaded when the control is loaded.
    ''' </summary>
    Private Sub MfpNetwereSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles MyBase.Load

        ' Runs on Load, after the constructor has finished myInit, so rows and values appear only
        ' once the panels are docked.
        Me.ObjectToGUI()
    End Sub

    ''' <summary>
    ''' Returns the edit flag as computed by myControl for this page.
    ''' </summary>
    Public Function ReviewSubItem() As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag
        ' Passes -1, the same value as in the CControl constructor call in myInit.
        Return Me.myControl.ReviewSubItem(-1)
    End Function

End Class
End Namespace
