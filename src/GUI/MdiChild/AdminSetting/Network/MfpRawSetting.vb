Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent

Namespace GUI.MdiChild.AdminSetting.Network
''' <summary>
''' RAW port page: six ports, each with its enable flag and port number.
''' </summary>
Public Class MfpRawSetting
    Inherits AbstractMfpView

    ''' <summary>
    ''' Created in myInit from the constructor, so it exists before the Load handler runs. InitForm,
    ''' the selection handler, every DataChanged handler and ReviewSubItem all work through it.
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

        ' Must run before myInit, which reads lstSetting, ToolTip1, the title labels and the six
        ' port controls. These designer fields stay Nothing until InitializeComponent creates
        ' them.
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
        Me.myControl.InitControl(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminRawType, m_ParameterInfo, Nothing)

        ' 各種コントロールの初期位置を合わせる
        Me.AllInitialize()

        ' Sets up the list view only. Its rows are added later, in InitForm, when the Load handler
        ' runs ObjectToGUI.
        Me.myControl.InitListView(22, False)

    End Sub

    ''' <summary>
    ''' リストビューのアイテムを初期化
    ''' </summary>
    Private Sub InitForm()
        With Me.myControl
            ' Every CreateViewSubItem call sits between this call and EndUpdateListView, and a new
            ' row belongs inside the same pair.
            .BeginUpdateListView()

            ' The call order fixes both the row order and the myTypeList order. Selecting the
            ' third row (index 2) makes the selection handler pass ctlRawPort3 to
            ' VisibleTargetPanel, so reordering these lines changes which panel each row opens.
            .CreateViewSubItem("ColumnName_RawPort1", CConst.TypeAdminSetting.ctlRawPort1, myTypeList)
            .CreateViewSubItem("ColumnName_RawPort2", CConst.TypeAdminSetting.ctlRawPort2, myTypeList)
            .CreateViewSubItem("ColumnName_RawPort3", CConst.TypeAdminSetting.ctlRawPort3, myTypeList)
            .CreateViewSubItem("ColumnName_RawPort4", CConst.TypeAdminSetting.ctlRawPort4, myTypeList)
            .CreateViewSubItem("ColumnName_RawPort5", CConst.TypeAdminSetting.ctlRawPort5, myTypeList)
            .CreateViewSubItem("ColumnName_RawPort6", CConst.TypeAdminSetting.ctlRawPort6, myTypeList)

            .EndUpdateListView()
        End With
    End Sub

    ''' <summary>
    ''' 機器情報を表示
    ''' </summary>
    Private Sub ObjectToGUI()
        ' Values come from DeviceData, whereas myControl was built over the DeviceDataB02 admin
        ' setting in myInit.
        With m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.RawPort
            ' Ports are looked up by the strings "1" to "6". Each item is fetched twice, once for
            ' its enable flag and once for its port number. GUIToObject uses the same keys, so
            ' each control reads from and writes to the same port entry.
            ctlRawPort1.SetData(.GetItemByIndex("1").IsEnable, .GetItemByIndex("1").PortNo)
            ctlRawPort2.SetData(.GetItemByIndex("2").IsEnable, .GetItemByIndex("2").PortNo)
            ctlRawPort3.SetData(.GetItemByIndex("3").IsEnable, .GetItemByIndex("3").PortNo)
            ctlRawPort4.SetData(.GetItemByIndex("4").IsEnable, .GetItemByIndex("4").PortNo)
            ctlRawPort5.SetData(.GetItemByIndex("5").IsEnable, .GetItemByIndex("5").PortNo)
            ctlRawPort6.SetData(.GetItemByIndex("6").IsEnable, .GetItemByIndex("6").PortNo)
        End With
        ' Values are loaded before the handlers are attached, so loading flags nothing as edited.
        InitForm()

        ' Each call adds one more subscription per control. Load is the only caller here; a second
        ' call on the same instance would make every edit reach DataChengedProcess twice.
        AddHandlerProcess()
    End Sub

    ''' <summary>
    ''' GUIの情報を機器情報に変換して返す
    ''' </summary>
    Public Sub GUIToObject(ByRef objDeviceAdminSetting As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceAdminSetting)
        ' Fills the caller's object port by port, using the same "1" to "6" keys as ObjectToGUI.
        ' Only members of the object are written; the reference passed ByRef is not replaced.
        With objDeviceAdminSetting.NetworkSetting.RawPort
            ctlRawPort1.GetData(.GetItemByIndex("1").IsEnable, .GetItemByIndex("1").PortNo)
            ctlRawPort2.GetData(.GetItemByIndex("2").IsEnable, .GetItemByIndex("2").PortNo)
            ctlRawPort3.GetData(.GetItemByIndex("3").IsEnable, .GetItemByIndex("3").PortNo)
            ctlRawPort4.GetData(.GetItemByIndex("4").IsEnable, .GetItemByIndex("4").PortNo)
            ctlRawPort5.GetData(.GetItemByIndex("5").IsEnable, .GetItemByIndex("5").PortNo)
            ctlRawPort6.GetData(.GetItemByIndex("6").IsEnable, .GetItemByIndex("6").PortNo)
        End With
    End Sub

    ''' <summary>
    ''' ListView内で選択中の項目が変わったときの処理を行う
    ''' </summary>
    Private Sub lstSetting_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles lstSetting.SelectedIndexChanged

        ' ListView also raises SelectedIndexChanged when the selection is cleared. This check
        ' skips that case, which would otherwise fail on SelectedIndices(0), and it leaves the
        ' current panel showing.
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
        ' Hides every port control before VisibleTargetPanel picks one. A control left out of this
        ' list would stay visible under the next selection.
        Me.ctlRawPort1.Visible = False
        Me.ctlRawPort2.Visible = False
        Me.ctlRawPort3.Visible = False
        Me.ctlRawPort4.Visible = False
        Me.ctlRawPort5.Visible = False
        Me.ctlRawPort6.Visible = False
    End Sub

    ''' <summary>
    ''' ユーザコントロール初期位置設定
    ''' </summary>
    Private Sub AllInitialize()
        ' All six controls fill their container, so the selection handler switches between them by
        ' visibility.
        Me.ctlRawPort1.Dock = DockStyle.Fill
        Me.ctlRawPort2.Dock = DockStyle.Fill
        Me.ctlRawPort3.Dock = DockStyle.Fill
        Me.ctlRawPort4.Dock = DockStyle.Fill
        Me.ctlRawPort5.Dock = DockStyle.Fill
        Me.ctlRawPort6.Dock = DockStyle.Fill
    End Sub

    ''' <summary>
    ''' ユーザコントロールのイベントをハンドリングするイベントハンドラをアドオン
    ''' </summary>
    Private Sub AddHandlerProcess()
        AddHandler ctlRawPort1.DataChanged, AddressOf ctlRawPort1_DataChanged
        AddHandler ctlRawPort2.DataChanged, AddressOf ctlRawPort2_DataChanged
        AddHandler ctlRawPort3.DataChanged, AddressOf ctlRawPort3_DataChanged
        AddHandler ctlRawPort4.DataChanged, AddressOf ctlRawPort4_DataChanged
        AddHandler ctlRawPort5.DataChanged, AddressOf ctlRawPort5_DataChanged
        AddHandler ctlRawPort6.DataChanged, AddressOf ctlRawPort6_DataChanged
    End Sub

    ''' <summary>
    ''' sender and e are unused. The handlers differ only in the fixed TypeAdminSetting constant
    ''' they pass, so the mapping from control to setting rests on the constant written in each
    ''' handler.
    ''' </summary>
    Private Sub ctlRawPort1_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlRawPort1, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlRawPort2_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlRawPort2, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlRawPort3_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlRawPort3, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlRawPort4_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlRawPort4, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlRawPort5_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlRawPort5, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlRawPort6_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlRawPort6, m_ParameterInfo, m_DeviceInfo)
    End Sub

#End Region

    ''' <summary>
    ''' The device values are loaded when the control is loaded.
    ''' </summary>
    Private Sub MfpRawSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles MyBase.Load

        Me.ObjectToGUI()
    End Sub

    Public Function ReviewSubItem() As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag
        ' Passes the same -1 that myInit gave the CControl constructor and returns the resulting
        ' EEditFlag unchanged.
        Return Me.myControl.ReviewSubItem(-1)
    End Function

End Class
End Namespace
