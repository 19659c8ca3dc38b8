Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent

Namespace GUI.MdiChild.AdminSetting.Network
''' <summary>
''' SMB page: print function, NetBIOS names, WINS servers and the SMB send settings.
''' </summary>
Public Class MfpSmbSetting
    Inherits AbstractMfpView

    ''' <summary>
    ''' Assigned once in myInit during construction. InitForm, the selection handler, the fourteen
    ''' DataChanged handlers and ReviewSubItem all use this one instance, so it must exist before
    ''' Load fires.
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
        ' myInit runs right after this call and reads m_DeviceInfo and m_ParameterInfo, so the
        ' three arguments go to the base class first.
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        ' Creates lstSetting, ToolTip1, the labels and the fourteen setting controls that myInit
        ' and AllInitialize touch; calling myInit first would find those fields still Nothing.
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
        Me.myControl.InitControl(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSmbType, m_ParameterInfo, Nothing)

        ' 各種コントロールの初期位置を合わせる
        Me.AllInitialize()

        ' Prepares the list view without rows. InitForm adds the fourteen rows at Load time, after
        ' ObjectToGUI has filled the controls.
        Me.myControl.InitListView(22, False)

    End Sub

    ''' <summary>
    ''' リストビューのアイテムを初期化
    ''' </summary>
    Private Sub InitForm()
        With Me.myControl
            ' Opens the update bracket that EndUpdateListView closes. All fourteen
            ' CreateViewSubItem calls must stay between the two.
            .BeginUpdateListView()

            ' Row index equals the position of the call here. The fifth row (index 4) opens
            ' ctlWinsEnable, and the seventh (index 6) opens ctlPrimaryWinsServerIpAddress.
            ' Inserting a row anywhere but the end shifts every row after it.
            .CreateViewSubItem("ColumnName_PrintFunctionEnable", CConst.TypeAdminSetting.ctlPrintFunctionEnable, myTypeList)
            .CreateViewSubItem("ColumnName_NetBiosName", CConst.TypeAdminSetting.ctlNetBiosName, myTypeList)
            .CreateViewSubItem("ColumnName_PrintServiceName", CConst.TypeAdminSetting.ctlPrintServiceName, myTypeList)
            .CreateViewSubItem("ColumnName_WorkGroup", CConst.TypeAdminSetting.ctlWorkGroup, myTypeList)
            .CreateViewSubItem("ColumnName_WinsEnable", CConst.TypeAdminSetting.ctlWinsEnable, myTypeList)
            .CreateViewSubItem("ColumnName_WinsAutoObtainSetting", CConst.TypeAdminSetting.ctlWinsAutoObtainSetting, myTypeList)
            .CreateViewSubItem("ColumnName_PrimaryWinsServerIpAddress", CConst.TypeAdminSetting.ctlPrimaryWinsServerIpAddress, myTypeList)
            .CreateViewSubItem("ColumnName_SecondaryWinsServerIpAddress", CConst.TypeAdminSetting.ctlSecondaryWinsServerIpAddress, myTypeList)
            .CreateViewSubItem("ColumnName_SmbSendingEnable", CConst.TypeAdminSetting.ctlSmbSendingEnable, myTypeList)
            .CreateViewSubItem("ColumnName_NtlmUserAuth", CConst.TypeAdminSetting.ctlNtlmUserAuth, myTypeList)
            .CreateViewSubItem("ColumnName_NtlmSetting", CConst.TypeAdminSetting.ctlNtlmSetting, myTypeList)
            .CreateViewSubItem("ColumnName_DfsSetting", CConst.TypeAdminSetting.ctlDfsSetting, myTypeList)
            .CreateViewSubItem("ColumnName_DirectHosting", CConst.TypeAdminSetting.ctlDirectHosting, myTypeList)
            ' Shown as the last row (index 13), although ObjectToGUI reads it from Wins together
            ' with the WINS rows at indices 4 to 7.
            .CreateViewSubItem("ColumnName_WinsNodeTypeSetting", CConst.TypeAdminSetting.ctlWinsNodeTypeSetting, myTypeList)

            .EndUpdateListView()
        End With
    End Sub

    ''' <summary>
    ''' 機器情報を表示
    ''' </summary>
    Private Sub ObjectToGUI()
        ' Reads from DeviceData, not from the DeviceDataB02 admin setting that myInit handed to
        ' CControl.
        With m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WindowsNetwork
            ' Each control's SetData receives one value from WindowsNetwork. The line order here
            ' matches GUIToObject line for line, so a new setting needs a matching line in both
            ' methods.
            ctlPrintFunctionEnable.SetData(.PrintFunction.IsEnable)
            ctlNetBiosName.SetData(.Host)
            ' Only the first entry of SmbPrinterList is shown here and written back in
            ' GUIToObject. Any further entries are not touched by this page.
            ctlPrintServiceName.SetData(.PrintFunction.SmbPrinterList(0).Name)
            ctlWorkGroup.SetData(.WorkGroup)
            ctlWinsEnable.SetData(.Wins.IsEnable)
            ctlWinsAutoObtainSetting.SetData(.Wins.IsAutoObtainSetting)
            ' The two WINS servers are picked from WinsServerList by the priority strings
            ' "Primary" and "Secondary". GUIToObject uses the same strings, so each address goes
            ' back to the entry it came from.
            ctlPrimaryWinsServerIpAddress.SetData(.Wins.WinsServerList.GetItemByPriority("Primary").IpAddress)
            ctlSecondaryWinsServerIpAddress.SetData(.Wins.WinsServerList.GetItemByPriority("Secondary").IpAddress)
            ' These four values come from ScanFunction. The direct hosting flag on the next lines
            ' sits on WindowsNetwork itself.
            ctlSmbSendingEnable.SetData(.ScanFunction.IsEnable)
            ctlNtlmUserAuth.SetData(.ScanFunction.IsNtlmUserAuthentication)
            ctlNtlmSetting.SetData(.ScanFunction.NtlmSetting)
            ctlDfsSetting.SetData(.ScanFunction.IsDfsSetting)
            ctlDirectHosting.SetData(.IsEnableDirectHosting)
            ctlWinsNodeTypeSetting.SetData(.Wins.NodeType)
        End With
        ' Values are loaded before the handlers are attached, so loading flags nothing as edited.
        InitForm()

        ' Attaches one more handler per control on every call. Load is the only caller in this
        ' class, so each control gets a single subscription per load.
        AddHandlerProcess()
    End Sub

    ''' <summary>
    ''' GUIの情報を機器情報に変換して返す
    ''' </summary>
    Public Sub GUIToObject(ByRef objDeviceAdminSetting As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceAdminSetting)
        ' Mirrors ObjectToGUI with the same paths and lookups, writing into the caller's object
        ' rather than into m_DeviceInfo. The ByRef reference itself is never reassigned.
        With objDeviceAdminSetting.NetworkSetting.WindowsNetwork
            ctlPrintFunctionEnable.GetData(.PrintFunction.IsEnable)
            ctlNetBiosName.GetData(.Host)
            ' Writes back to index 0 only, matching the single entry that ObjectToGUI displayed.
            ctlPrintServiceName.GetData(.PrintFunction.SmbPrinterList(0).Name)
            ctlWorkGroup.GetData(.WorkGroup)
            ctlWinsEnable.GetData(.Wins.IsEnable)
            ctlWinsAutoObtainSetting.GetData(.Wins.IsAutoObtainSetting)
            ' Same "Primary" and "Secondary" lookups as in ObjectToGUI, so the primary control
            ' never writes into the secondary entry.
            ctlPrimaryWinsServerIpAddress.GetData(.Wins.WinsServerList.GetItemByPriority("Primary").IpAddress)
            ctlSecondaryWinsServerIpAddress.GetData(.Wins.WinsServerList.GetItemByPriority("Secondary").IpAddress)
            ctlSmbSendingEnable.GetData(.ScanFunction.IsEnable)
            ctlNtlmUserAuth.GetData(.ScanFunction.IsNtlmUserAuthentication)
            ctlNtlmSetting.GetData(.ScanFunction.NtlmSetting)
            ctlDfsSetting.GetData(.ScanFunction.IsDfsSetting)
            ctlDirectHosting.GetData(.IsEnableDirectHosting)
            ctlWinsNodeTypeSetting.GetData(.Wins.NodeType)
        End With
    End Sub

    ''' <summary>
    ''' ListView内で選択中の項目が変わったときの処理を行う
    ''' </summary>
    Private Sub lstSetting_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles lstSetting.SelectedIndexChanged

        ' The ListView raises this event also when the selection is cleared. Without this check,
        ' SelectedIndices(0) would be read from an empty collection; with it, the panel already
        ' shown stays visible.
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
        ' Turns off all fourteen controls so that the one VisibleTargetPanel picks is not shown
        ' alongside the previous selection. A control added to the page must be added here as
        ' well.
        Me.ctlPrintFunctionEnable.Visible = False
        Me.ctlNetBiosName.Visible = False
        Me.ctlPrintServiceName.Visible = False
        Me.ctlWorkGroup.Visible = False
        Me.ctlWinsEnable.Visible = False
        Me.ctlWinsAutoObtainSetting.Visible = False
        Me.ctlPrimaryWinsServerIpAddress.Visible = False
        Me.ctlSecondaryWinsServerIpAddress.Visible = False
        Me.ctlSmbSendingEnable.Visible = False
        Me.ctlNtlmUserAuth.Visible = False
        Me.ctlNtlmSetting.Visible = False
        Me.ctlDfsSetting.Visible = False
        Me.ctlDirectHosting.Visible = False
        Me.ctlWinsNodeTypeSetting.Visible = False
    End Sub

    ''' <summary>
    ''' ユーザコントロール初期位置設定
    ''' </summary>
    Private Sub AllInitialize()
        ' Every control fills its container, so which one the user sees is decided by the Visible
        ' flags that AllOff and VisibleTargetPanel set.
        Me.ctlPrintFunctionEnable.Dock = DockStyle.Fill
        Me.ctlNetBiosName.Dock = DockStyle.Fill
        Me.ctlPrintServiceName.Dock = DockStyle.Fill
        Me.ctlWorkGroup.Dock = DockStyle.Fill
        Me.ctlWinsEnable.Dock = DockStyle.Fill
        Me.ctlWinsAutoObtainSetting.Dock = DockStyle.Fill
        Me.ctlPrimaryWinsServerIpAddress.Dock = DockStyle.Fill
        Me.ctlSecondaryWinsServerIpAddress.Dock = DockStyle.Fill
        Me.ctlSmbSendingEnable.Dock = DockStyle.Fill
        Me.ctlNtlmUserAuth.Dock = DockStyle.Fill
        Me.ctlNtlmSetting.Dock = DockStyle.Fill
        Me.ctlDfsSetting.Dock = DockStyle.Fill
        Me.ctlDirectHosting.Dock = DockStyle.Fill
        Me.ctlWinsNodeTypeSetting.Dock = DockStyle.Fill
    End Sub

    ''' <summary>
    ''' ユーザコントロールのイベントをハンドリングするイベントハンドラをアドオン
    ''' </summary>
    Private Sub AddHandlerProcess()
        ' The handlers below have no Handles clause, so they run only after these lines. Because
        ' this is called after SetData in ObjectToGUI, the initial load raises nothing here.
        AddHandler ctlPrintFunctionEnable.DataChanged, AddressOf ctlPrintFunctionEnable_DataChanged
        AddHandler ctlNetBiosName.DataChanged, AddressOf ctlNetBiosName_DataChanged
        AddHandler ctlPrintServiceName.DataChanged, AddressOf ctlPrintServiceName_DataChanged
        AddHandler ctlWorkGroup.DataChanged, AddressOf ctlWorkGroup_DataChanged
        AddHandler ctlWinsEnable.DataChanged, AddressOf ctlWinsEnable_DataChanged
        AddHandler ctlWinsAutoObtainSetting.DataChanged, AddressOf ctlWinsAutoObtainSetting_DataChanged
        AddHandler ctlPrimaryWinsServerIpAddress.DataChanged, AddressOf ctlPrimaryWinsServerIpAddress_DataChanged
        AddHandler ctlSecondaryWinsServerIpAddress.DataChanged, AddressOf ctlSecondaryWinsServerIpAddress_DataChanged
        AddHandler ctlSmbSendingEnable.DataChanged, AddressOf ctlSmbSendingEnable_DataChanged
        AddHandler ctlNtlmUserAuth.DataChanged, AddressOf ctlNtlmUserAuth_DataChanged
        AddHandler ctlNtlmSetting.DataChanged, AddressOf ctlNtlmSetting_DataChanged
        AddHandler ctlDfsSetting.DataChanged, AddressOf ctlDfsSetting_DataChanged
        AddHandler ctlDirectHosting.DataChanged, AddressOf ctlDirectHosting_DataChanged
        AddHandler ctlWinsNodeTypeSetting.DataChanged, AddressOf ctlWinsNodeTypeSetting_DataChanged
    End Sub

    ''' <summary>
    ''' sender and e are ignored. Each handler passes its own fixed TypeAdminSetting constant, plus
    ''' the shared parameter and device info, to DataChengedProcess.
    ''' </summary>
    Private Sub ctlPrintFunctionEnable_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlPrintFunctionEnable, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlNetBiosName_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlNetBiosName, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlPrintServiceName_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlPrintServiceName, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlWorkGroup_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlWorkGroup, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlWinsEnable_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlWinsEnable, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlWinsAutoObtainSetting_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlWinsAutoObtainSetting, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlPrimaryWinsServerIpAddress_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlPrimaryWinsServerIpAddress, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlSecondaryWinsServerIpAddress_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlSecondaryWinsServerIpAddress, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlSmbSendingEnable_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlSmbSendingEnable, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlNtlmUserAuth_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlNtlmUserAuth, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlNtlmSetting_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlNtlmSetting, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlDfsSetting_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlDfsSetting, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlDirectHosting_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlDirectHosting, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlWinsNodeTypeSetting_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The last of the fourteen handlers. Its constant matches the one used for the same
        ' control in InitForm, as in every other handler.
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlWinsNodeTypeSetting, m_ParameterInfo, m_DeviceInfo)
    End Sub

#End Region

    ''' <summary>
    ''' The device values are loaded when the control is loaded.
    ''' </summary>
    Private Sub MfpSmbSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles MyBase.Load

        ' The only entry point for loading: ObjectToGUI fills the controls, builds the rows, then
        ' wires the handlers, in that order.
        Me.ObjectToGUI()
    End Sub

    Public Function ReviewSubItem() As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag
        ' Hands the same -1 that was given to the CControl constructor to myControl and returns
        ' its EEditFlag.
        Return Me.myControl.ReviewSubItem(-1)
    End Function

End Class
End Namespace
