Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent

Namespace GUI.MdiChild.AdminSetting.Network.IPFiltering
''' <summary>
''' IP filtering rejection page: enable and five address ranges.
''' </summary>
Public Class MfpRejectionSetting
    Inherits AbstractMfpView

    ''' <summary>
    ''' Created once in myInit and then shared by list building, row selection, change reporting and
    ''' ReviewSubItem. It is Nothing until myInit has run, so none of those members can work before
    ''' the constructor has finished.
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
        ' The base constructor runs first because myInit reads the inherited m_DeviceInfo and
        ' m_ParameterInfo.
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        ' InitializeComponent must come before myInit, which uses lstSetting, ToolTip1, the three
        ' labels and every ctlIPFilteringRejection control. If the two calls were swapped, those
        ' references would still be Nothing when myInit reaches them.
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
        Me.myControl.InitControl(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpFilterRejectionType, m_ParameterInfo, Nothing)

        ' 各種コントロールの初期位置を合わせる
        Me.AllInitialize()

        ' The list view is set up only after AllInitialize has docked the controls. Its rows are
        ' not created here but later in InitForm, which the Load handler reaches through
        ' ObjectToGUI.
        Me.myControl.InitListView(22, False)

    End Sub

    ''' <summary>
    ''' リストビューのアイテムを初期化
    ''' </summary>
    Private Sub InitForm()
        ' The order of the six calls fixes the row order, and with it the index mapping in
        ' myTypeList. For example, selecting the third row, index 2, shows
        ' ctlIPFilteringRejectionRange2. A new setting needs a row here and matching lines in
        ' AllOff, AllInitialize, AddHandlerProcess, ObjectToGUI, GUIToObject and ResetObjectToGUI.
        With Me.myControl
            ' BeginUpdateListView and EndUpdateListView bracket the whole batch of six
            ' CreateViewSubItem calls.
            .BeginUpdateListView()

            .CreateViewSubItem("ColumnName_IPFilteringRejectionEnable", CConst.TypeAdminSetting.ctlIPFilteringRejectionEnable, myTypeList)
            .CreateViewSubItem("ColumnName_IPFilteringRejectionRange1", CConst.TypeAdminSetting.ctlIPFilteringRejectionRange1, myTypeList)
            .CreateViewSubItem("ColumnName_IPFilteringRejectionRange2", CConst.TypeAdminSetting.ctlIPFilteringRejectionRange2, myTypeList)
            .CreateViewSubItem("ColumnName_IPFilteringRejectionRange3", CConst.TypeAdminSetting.ctlIPFilteringRejectionRange3, myTypeList)
            .CreateViewSubItem("ColumnName_IPFilteringRejectionRange4", CConst.TypeAdminSetting.ctlIPFilteringRejectionRange4, myTypeList)
            .CreateViewSubItem("ColumnName_IPFilteringRejectionRange5", CConst.TypeAdminSetting.ctlIPFilteringRejectionRange5, myTypeList)

            .EndUpdateListView()
        End With
    End Sub

    ''' <summary>
    ''' 機器情報を表示
    ''' </summary>
    Private Sub ObjectToGUI()
        ' The page reads its values from DeviceData, whereas myInit gave CControl the admin
        ' setting from DeviceDataB02, so these are two different members of the device object.
        With m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.Rejection
            ctlIPFilteringRejectionEnable.SetData(.IsEnable)
            ' Ranges are looked up by the string keys "1" to "5", and each key is looked up twice,
            ' once for the start address and once for the end address. The key number matches the
            ' control's suffix, so key "3" feeds ctlIPFilteringRejectionRange3.
            ctlIPFilteringRejectionRange1.SetData(.GetItemByIndex("1").StartAddress, .GetItemByIndex("1").EndAddress)
            ctlIPFilteringRejectionRange2.SetData(.GetItemByIndex("2").StartAddress, .GetItemByIndex("2").EndAddress)
            ctlIPFilteringRejectionRange3.SetData(.GetItemByIndex("3").StartAddress, .GetItemByIndex("3").EndAddress)
            ctlIPFilteringRejectionRange4.SetData(.GetItemByIndex("4").StartAddress, .GetItemByIndex("4").EndAddress)
            ctlIPFilteringRejectionRange5.SetData(.GetItemByIndex("5").StartAddress, .GetItemByIndex("5").EndAddress)
        End With
        ' Values are loaded before the handlers are attached, so loading flags nothing as edited.
        InitForm()

        ' AddHandler does not check for an earlier subscription, so ObjectToGUI must run only once
        ' per instance; otherwise each change would reach DataChengedProcess more than once. Only
        ' the Load handler calls it.
        AddHandlerProcess()
    End Sub

    ''' <summary>
    ''' GUIの情報を機器情報に変換して返す
    ''' </summary>
    Public Sub GUIToObject(ByRef objDeviceAdminSetting As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceAdminSetting)
        ' Writes into the caller's CDeviceAdminSetting rather than into m_DeviceInfo. Each control
        ' is given the same members that ObjectToGUI and ResetObjectToGUI read, so the load and
        ' the write-back match field by field.
        With objDeviceAdminSetting.NetworkSetting.IPFiltering.Rejection
            ctlIPFilteringRejectionEnable.GetData(.IsEnable)
            ctlIPFilteringRejectionRange1.GetData(.GetItemByIndex("1").StartAddress, .GetItemByIndex("1").EndAddress)
            ctlIPFilteringRejectionRange2.GetData(.GetItemByIndex("2").StartAddress, .GetItemByIndex("2").EndAddress)
            ctlIPFilteringRejectionRange3.GetData(.GetItemByIndex("3").StartAddress, .GetItemByIndex("3").EndAddress)
            ctlIPFilteringRejectionRange4.GetData(.GetItemByIndex("4").StartAddress, .GetItemByIndex("4").EndAddress)
            ctlIPFilteringRejectionRange5.GetData(.GetItemByIndex("5").StartAddress, .GetItemByIndex("5").EndAddress)
        End With
    End Sub

    ''' <summary>
    ''' 機器情報を読み直して表示する
    ''' </summary>
    Public Sub ResetObjectToGUI(ByVal objDeviceAdminSetting As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceAdminSetting)
        ' Unlike ObjectToGUI, this method neither rebuilds the rows nor attaches handlers. Because
        ' it runs after AddHandlerProcess, any DataChanged event that SetData raises here does
        ' reach DataChengedProcess.
        With objDeviceAdminSetting.NetworkSetting.IPFiltering.Rejection
            ctlIPFilteringRejectionEnable.SetData(.IsEnable)
            ctlIPFilteringRejectionRange1.SetData(.GetItemByIndex("1").StartAddress, .GetItemByIndex("1").EndAddress)
            ctlIPFilteringRejectionRange2.SetData(.GetItemByIndex("2").StartAddress, .GetItemByIndex("2").EndAddress)
            ctlIPFilteringRejectionRange3.SetData(.GetItemByIndex("3").StartAddress, .GetItemByIndex("3").EndAddress)
            ctlIPFilteringRejectionRange4.SetData(.GetItemByIndex("4").StartAddress, .GetItemByIndex("4").EndAddress)
            ctlIPFilteringRejectionRange5.SetData(.GetItemByIndex("5").StartAddress, .GetItemByIndex("5").EndAddress)
        End With
    End Sub

    ''' <summary>
    ''' ListView内で選択中の項目が変わったときの処理を行う
    ''' </summary>
    Private Sub lstSetting_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles lstSetting.SelectedIndexChanged

        ' WinForms also raises SelectedIndexChanged when the selection is cleared, and then no
        ' index is selected. The guard skips that case instead of indexing an empty collection,
        ' which leaves the last shown control visible.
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
        ' Every control is hidden first, so that none from an earlier selection stays shown next
        ' to the one that VisibleTargetPanel is asked to show.
        Me.ctlIPFilteringRejectionEnable.Visible = False
        Me.ctlIPFilteringRejectionRange1.Visible = False
        Me.ctlIPFilteringRejectionRange2.Visible = False
        Me.ctlIPFilteringRejectionRange3.Visible = False
        Me.ctlIPFilteringRejectionRange4.Visible = False
        Me.ctlIPFilteringRejectionRange5.Visible = False
    End Sub

    ''' <summary>
    ''' ユーザコントロール初期位置設定
    ''' </summary>
    Private Sub AllInitialize()
        ' With Dock set to Fill, each control takes all the remaining space of its parent, so the
        ' one left visible after a selection needs no explicit position.
        Me.ctlIPFilteringRejectionEnable.Dock = DockStyle.Fill
        Me.ctlIPFilteringRejectionRange1.Dock = DockStyle.Fill
        Me.ctlIPFilteringRejectionRange2.Dock = DockStyle.Fill
        Me.ctlIPFilteringRejectionRange3.Dock = DockStyle.Fill
        Me.ctlIPFilteringRejectionRange4.Dock = DockStyle.Fill
        Me.ctlIPFilteringRejectionRange5.Dock = DockStyle.Fill
    End Sub

    ''' <summary>
    ''' ユーザコントロールのイベントをハンドリングするイベントハンドラをアドオン
    ''' </summary>
    Private Sub AddHandlerProcess()
        AddHandler ctlIPFilteringRejectionEnable.DataChanged, AddressOf ctlIPFilteringRejectionEnable_DataChanged
        AddHandler ctlIPFilteringRejectionRange1.DataChanged, AddressOf ctlIPFilteringRejectionRange1_DataChanged
        AddHandler ctlIPFilteringRejectionRange2.DataChanged, AddressOf ctlIPFilteringRejectionRange2_DataChanged
        AddHandler ctlIPFilteringRejectionRange3.DataChanged, AddressOf ctlIPFilteringRejectionRange3_DataChanged
        AddHandler ctlIPFilteringRejectionRange4.DataChanged, AddressOf ctlIPFilteringRejectionRange4_DataChanged
        AddHandler ctlIPFilteringRejectionRange5.DataChanged, AddressOf ctlIPFilteringRejectionRange5_DataChanged
    End Sub

    ''' <summary>
    ''' Each handler passes its setting's own TypeAdminSetting value. That value is the only
    ''' argument telling DataChengedProcess which of the six controls changed; the parameter and
    ''' device info passed with it are the same for every handler.
    ''' </summary>
    Private Sub ctlIPFilteringRejectionEnable_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIPFilteringRejectionEnable, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlIPFilteringRejectionRange1_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIPFilteringRejectionRange1, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlIPFilteringRejectionRange2_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIPFilteringRejectionRange2, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlIPFilteringRejectionRange3_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIPFilteringRejectionRange3, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlIPFilteringRejectionRange4_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIPFilteringRejectionRange4, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlIPFilteringRejectionRange5_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIPFilteringRejectionRange5, m_ParameterInfo, m_DeviceInfo)
    End Sub

#End Region

    ''' <summary>
    ''' The device values are loaded when the control is loaded.
    ''' </summary>
    Private Sub MfpRejectionSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles MyBase.Load

        ' Load comes after the constructor, so the list rows and the change handlers exist only
        ' once the control has been loaded.
        Me.ObjectToGUI()
    End Sub

    Public Function ReviewSubItem() As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag
        ' The -1 matches the last argument given to the CControl constructor in myInit. The method
        ' returns whatever EEditFlag CControl reports for the page.
        Return Me.myControl.ReviewSubItem(-1)
    End Function

End Class
End Namespace
