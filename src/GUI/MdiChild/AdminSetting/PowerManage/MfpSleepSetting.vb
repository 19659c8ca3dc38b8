Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent

Namespace GUI.MdiChild.AdminSetting.PowerManage
''' <summary>
''' Sleep page: power save key, low power time and sleep mode of the permanent power settings.
''' </summary>
Public Class MfpSleepSetting
    Inherits AbstractMfpView

    ''' <summary>
    ''' Created in myInit over this view, the DeviceDataB02 admin setting and lstSetting, and used
    ''' for the rows, panel switching, change notices and the edit state.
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
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        ' myInit hands on lstSetting, ToolTip1 and the labels and docks the three panels, so the
        ' designer controls must be built first.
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
        Me.myControl.InitControl(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSleepSettingType, m_ParameterInfo, m_DeviceInfo)

        ' 各種コントロールの初期位置を合わせる
        Me.AllInitialize()

        ' Rows are not added here; InitForm adds the three of them on Load, by way of ObjectToGUI.
        Me.myControl.InitListView(22, False)

    End Sub

    ''' <summary>
    ''' リストビューのアイテムを初期化
    ''' </summary>
    Private Sub InitForm()
        With Me.myControl
            .BeginUpdateListView()

            ' A new row here also needs its panel named in ObjectToGUI, GUIToObject, AllOff,
            ' AllInitialize and AddHandlerProcess, each of which lists the three panels one by
            ' one.
            .CreateViewSubItem("ColumnName_SavePowerKey", CConst.TypeAdminSetting.ctlSavePowerKey, myTypeList)
            .CreateViewSubItem("ColumnName_LowPowerSetting", CConst.TypeAdminSetting.ctlLowPowerValue, myTypeList)
            .CreateViewSubItem("ColumnName_SleepModeSetting", CConst.TypeAdminSetting.ctlSleepMode, myTypeList)

            .EndUpdateListView()
        End With
    End Sub

    ''' <summary>
    ''' 機器情報を表示
    ''' </summary>
    Private Sub ObjectToGUI()
        ' Read from the Power block of DeviceData; CControl itself was given the DeviceDataB02
        ' copy, which MfpRunSetting compares with DeviceData to find edits.
        With m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Power
            ctlSavePowerKey.SetData(.SavePowerKey)
            ' Only the Value member of LowPower reaches its panel, while the sleep panel below
            ' takes both the IsEnable flag and the Value of SleepMode.
            ctlLowPowerValue.SetData(.LowPower.Value)
            ctlSleepMode.SetData(.SleepMode.IsEnable, .SleepMode.Value)
        End With
        ' Values are loaded before the handlers are attached, so loading flags nothing as edited.
        InitForm()

        AddHandlerProcess()
    End Sub

    ''' <summary>
    ''' GUIの情報を機器情報に変換して返す
    ''' </summary>
    Public Sub GUIToObject(ByRef objDeviceAdminSetting As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceAdminSetting)
        ' Reverses ObjectToGUI onto the Power block of the setting passed in; the panels and
        ' members are the same three, so change both methods together.
        With objDeviceAdminSetting.PermanentSetting.Power
            ctlSavePowerKey.GetData(.SavePowerKey)
            ctlLowPowerValue.GetData(.LowPower.Value)
            ctlSleepMode.GetData(.SleepMode.IsEnable, .SleepMode.Value)
        End With
    End Sub

    ''' <summary>
    ''' ListView内で選択中の項目が変わったときの処理を行う
    ''' </summary>
    Private Sub lstSetting_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles lstSetting.SelectedIndexChanged

        ' When no row is selected, as when the selection is cleared, the shown panel stays as it
        ' was and SelectedIndices(0) is not read.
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
        ' Clears every panel so that the choice made by VisibleTargetPanel is the only one left
        ' showing.
        Me.ctlSavePowerKey.Visible = False
        Me.ctlLowPowerValue.Visible = False
        Me.ctlSleepMode.Visible = False
    End Sub

    ''' <summary>
    ''' ユーザコントロール初期位置設定
    ''' </summary>
    Private Sub AllInitialize()
        ' The three panels fill their container, so visibility alone decides which one is seen.
        Me.ctlSavePowerKey.Dock = DockStyle.Fill
        Me.ctlLowPowerValue.Dock = DockStyle.Fill
        Me.ctlSleepMode.Dock = DockStyle.Fill
    End Sub

    ''' <summary>
    ''' ユーザコントロールのイベントをハンドリングするイベントハンドラをアドオン
    ''' </summary>
    Private Sub AddHandlerProcess()
        ' Each edit is routed to a handler that tells CControl which setting type changed.
        AddHandler ctlSavePowerKey.DataChanged, AddressOf ctlSavePowerKey_DataChanged
        AddHandler ctlLowPowerValue.DataChanged, AddressOf ctlLowPowerValue_DataChanged
        AddHandler ctlSleepMode.DataChanged, AddressOf ctlSleepMode_DataChanged
    End Sub

    Private Sub ctlSavePowerKey_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The page only forwards the setting type with the parameter and device info; CControl
        ' does the rest of the edit handling.
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlSavePowerKey, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlLowPowerValue_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlLowPowerValue, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlSleepMode_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlSleepMode, m_ParameterInfo, m_DeviceInfo)
    End Sub

#End Region

    ''' <summary>
    ''' The device values are loaded when the control is loaded.
    ''' </summary>
    Private Sub MfpSleepSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles MyBase.Load

        ' Values, rows and handlers are all set up here at load time, not in the constructor.
        Me.ObjectToGUI()
    End Sub

    Public Function ReviewSubItem() As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag
        ' Unlike MfpRunSetting, which decides NG, Modify or Original itself, this page leaves the
        ' whole edit state to CControl.
        Return Me.myControl.ReviewSubItem(-1)
    End Function

End Class
End Namespace
