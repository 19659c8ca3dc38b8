Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent

Namespace GUI.MdiChild.AdminSetting.PowerManage
''' <summary>
''' Weekly timer page: enable, the on/off time of each day ("hh:mm-hh:mm"), lunch time and overtime use.
''' </summary>
Public Class MfpWeeklyTimerSetting
    Inherits AbstractMfpView

    ''' <summary>
    ''' Created once in myInit and then shared by every later step: building the list view rows,
    ''' showing a panel when a row is selected, handling changes, and ReviewSubItem.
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
        ' myInit reads the inherited m_DeviceInfo and m_ParameterInfo, so it must run only after
        ' the base constructor.
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        ' The designer controls must exist before myInit, because myInit reads lstSetting,
        ' ToolTip1, the labels and every ctlWeeklyTimer control; with the order reversed, those
        ' would still be Nothing.
        Me.InitializeComponent()
        ' Only the layout is prepared here; device values are not loaded until the Load event
        ' calls ObjectToGUI.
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
        Me.myControl.InitControl(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminWeeklySettingType, m_ParameterInfo, Nothing)

        ' 各種コントロールの初期位置を合わせる
        Me.AllInitialize()

        ' This runs last in myInit, after InitControl and AllInitialize; the rows themselves are
        ' added only later, by InitForm on Load, so the list stays empty until then.
        Me.myControl.InitListView(22, False)

    End Sub

    ''' <summary>
    ''' リストビューのアイテムを初期化
    ''' </summary>
    Private Sub InitForm()
        With Me.myControl
            ' Every row is added between BeginUpdateListView and EndUpdateListView, so a new row
            ' must go inside this pair.
            .BeginUpdateListView()

            ' Row order sets the index order in myTypeList, and the selection handler reads
            ' myTypeList by row index. For example, selecting the second row (index 1) shows
            ' ctlWeeklyTimerMon, and the eleventh row (index 10) shows the overtime password
            ' control.
            .CreateViewSubItem("ColumnName_WeeklyTimerEnable", CConst.TypeAdminSetting.ctlWeeklyTimerEnable, myTypeList)
            .CreateViewSubItem("ColumnName_WeeklyTimerMon", CConst.TypeAdminSetting.ctlWeeklyTimerMon, myTypeList)
            .CreateViewSubItem("ColumnName_WeeklyTimerTue", CConst.TypeAdminSetting.ctlWeeklyTimerTue, myTypeList)
            .CreateViewSubItem("ColumnName_WeeklyTimerWed", CConst.TypeAdminSetting.ctlWeeklyTimerWed, myTypeList)
            .CreateViewSubItem("ColumnName_WeeklyTimerThu", CConst.TypeAdminSetting.ctlWeeklyTimerThu, myTypeList)
            .CreateViewSubItem("ColumnName_WeeklyTimerFri", CConst.TypeAdminSetting.ctlWeeklyTimerFri, myTypeList)
            .CreateViewSubItem("ColumnName_WeeklyTimerSat", CConst.TypeAdminSetting.ctlWeeklyTimerSat, myTypeList)
            .CreateViewSubItem("ColumnName_WeeklyTimerSun", CConst.TypeAdminSetting.ctlWeeklyTimerSun, myTypeList)
            .CreateViewSubItem("ColumnName_WeeklyTimerLunchTimeOff", CConst.TypeAdminSetting.ctlWeeklyTimerLunchTimeOff, myTypeList)
            .CreateViewSubItem("ColumnName_WeeklyTimerOverTimeEnable", CConst.TypeAdminSetting.ctlWeeklyTimerOverTime, myTypeList)
            .CreateViewSubItem("ColumnName_WeeklyTimerOverTimePassword", CConst.TypeAdminSetting.ctlWeeklyTimerOverTimePassword, myTypeList)

            .EndUpdateListView()
        End With
    End Sub

    ''' <summary>
    ''' 機器情報を表示
    ''' </summary>
    Private Sub ObjectToGUI()
        ' The daily entries are mapped by list index: indexes 1 to 6 feed Monday to Saturday, and
        ' index 0 feeds Sunday. GUIToObject writes back with the same mapping, so both methods
        ' must be changed together.
        With m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.WeeklyTimer
            ctlWeeklyTimerEnable.SetData(.IsEnable)
            ' Each day control gets the day's enable flag and one text that GetTimeText builds
            ' from OnTime and OffTime; GUIToObject splits that text back with SetTimeText.
            ctlWeeklyTimerMon.SetData(.WeeklyTimerSettingList(1).IsEnable, Common.Process.PowerManage.CWeeklyTimerSetting.GetTimeText(.WeeklyTimerSettingList(1).OnTime, .WeeklyTimerSettingList(1).OffTime))
            ctlWeeklyTimerTue.SetData(.WeeklyTimerSettingList(2).IsEnable, Common.Process.PowerManage.CWeeklyTimerSetting.GetTimeText(.WeeklyTimerSettingList(2).OnTime, .WeeklyTimerSettingList(2).OffTime))
            ctlWeeklyTimerWed.SetData(.WeeklyTimerSettingList(3).IsEnable, Common.Process.PowerManage.CWeeklyTimerSetting.GetTimeText(.WeeklyTimerSettingList(3).OnTime, .WeeklyTimerSettingList(3).OffTime))
            ctlWeeklyTimerThu.SetData(.WeeklyTimerSettingList(4).IsEnable, Common.Process.PowerManage.CWeeklyTimerSetting.GetTimeText(.WeeklyTimerSettingList(4).OnTime, .WeeklyTimerSettingList(4).OffTime))
            ctlWeeklyTimerFri.SetData(.WeeklyTimerSettingList(5).IsEnable, Common.Process.PowerManage.CWeeklyTimerSetting.GetTimeText(.WeeklyTimerSettingList(5).OnTime, .WeeklyTimerSettingList(5).OffTime))
            ctlWeeklyTimerSat.SetData(.WeeklyTimerSettingList(6).IsEnable, Common.Process.PowerManage.CWeeklyTimerSetting.GetTimeText(.WeeklyTimerSettingList(6).OnTime, .WeeklyTimerSettingList(6).OffTime))
            ctlWeeklyTimerSun.SetData(.WeeklyTimerSettingList(0).IsEnable, Common.Process.PowerManage.CWeeklyTimerSetting.GetTimeText(.WeeklyTimerSettingList(0).OnTime, .WeeklyTimerSettingList(0).OffTime))
            ' Lunch time uses the same enable flag and on/off text pair as a day.
            ctlWeeklyTimerLunchTimeOff.SetData(.LunchTime.IsEnable, Common.Process.PowerManage.CWeeklyTimerSetting.GetTimeText(.LunchTime.OnTime, .LunchTime.OffTime))
            ctlWeeklyTimerOverTime.SetData(.OverTime.IsEnable)
            ' The password control gets the password flag together with the password text.
            ctlWeeklyTimerOverTimePassword.SetData(.OverTime.IsPasswordEnable, .OverTime.Password)
        End With
        ' Values are loaded before the handlers are attached, so loading flags nothing as edited.
        InitForm()

        ' AddHandler adds a new subscription on every call, so ObjectToGUI is to be run once; here
        ' only the Load handler calls it.
        AddHandlerProcess()
    End Sub

    ''' <summary>
    ''' GUIの情報を機器情報に変換して返す
    ''' </summary>
    Public Sub GUIToObject(ByRef objDeviceAdminSetting As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceAdminSetting)
        ' One buffer serves every row: each GetData overwrites strTime before the next SetTimeText
        ' reads it.
        Dim strTime As String = ""
        ' The results are written into the caller's settings object field by field, not into
        ' m_DeviceInfo.
        With objDeviceAdminSetting.PermanentSetting.WeeklyTimer
            ctlWeeklyTimerEnable.GetData(.IsEnable)
            ctlWeeklyTimerMon.GetData(.WeeklyTimerSettingList(1).IsEnable, strTime)
            ' SetTimeText splits the text from GetData into OnTime and OffTime; this is the
            ' reverse of GetTimeText in ObjectToGUI.
            Common.Process.PowerManage.CWeeklyTimerSetting.SetTimeText(strTime, .WeeklyTimerSettingList(1).OnTime, .WeeklyTimerSettingList(1).OffTime)
            ctlWeeklyTimerTue.GetData(.WeeklyTimerSettingList(2).IsEnable, strTime)
            Common.Process.PowerManage.CWeeklyTimerSetting.SetTimeText(strTime, .WeeklyTimerSettingList(2).OnTime, .WeeklyTimerSettingList(2).OffTime)
            ctlWeeklyTimerWed.GetData(.WeeklyTimerSettingList(3).IsEnable, strTime)
            Common.Process.PowerManage.CWeeklyTimerSetting.SetTimeText(strTime, .WeeklyTimerSettingList(3).OnTime, .WeeklyTimerSettingList(3).OffTime)
            ctlWeeklyTimerThu.GetData(.WeeklyTimerSettingList(4).IsEnable, strTime)
            Common.Process.PowerManage.CWeeklyTimerSetting.SetTimeText(strTime, .WeeklyTimerSettingList(4).OnTime, .WeeklyTimerSettingList(4).OffTime)
            ctlWeeklyTimerFri.GetData(.WeeklyTimerSettingList(5).IsEnable, strTime)
            Common.Process.PowerManage.CWeeklyTimerSetting.SetTimeText(strTime, .WeeklyTimerSettingList(5).OnTime, .WeeklyTimerSettingList(5).OffTime)
            ctlWeeklyTimerSat.GetData(.WeeklyTimerSettingList(6).IsEnable, strTime)
            Common.Process.PowerManage.CWeeklyTimerSetting.SetTimeText(strTime, .WeeklyTimerSettingList(6).OnTime, .WeeklyTimerSettingList(6).OffTime)
            ' Sunday goes back to index 0, matching ObjectToGUI.
            ctlWeeklyTimerSun.GetData(.WeeklyTimerSettingList(0).IsEnable, strTime)
            Common.Process.PowerManage.CWeeklyTimerSetting.SetTimeText(strTime, .WeeklyTimerSettingList(0).OnTime, .WeeklyTimerSettingList(0).OffTime)
            ctlWeeklyTimerLunchTimeOff.GetData(.LunchTime.IsEnable, strTime)
            Common.Process.PowerManage.CWeeklyTimerSetting.SetTimeText(strTime, .LunchTime.OnTime, .LunchTime.OffTime)
            ctlWeeklyTimerOverTime.GetData(.OverTime.IsEnable)
            ctlWeeklyTimerOverTimePassword.GetData(.OverTime.IsPasswordEnable, .OverTime.Password)
        End With
    End Sub

    ''' <summary>
    ''' ListView内で選択中の項目が変わったときの処理を行う
    ''' </summary>
    Private Sub lstSetting_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles lstSetting.SelectedIndexChanged

        ' A ListView raises this event also when the selection is cleared, for example between
        ' deselecting one row and selecting another. With nothing selected, the code returns here
        ' and leaves the current panel showing. Otherwise the first selected index picks the
        ' panel; index 2, for example, shows ctlWeeklyTimerTue.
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
        ' Every control fills the same area (see AllInitialize), so all of them are hidden before
        ' one is shown. A new control must be added here too, or it stays visible under the next
        ' one.
        Me.ctlWeeklyTimerEnable.Visible = False
        Me.ctlWeeklyTimerMon.Visible = False
        Me.ctlWeeklyTimerTue.Visible = False
        Me.ctlWeeklyTimerWed.Visible = False
        Me.ctlWeeklyTimerThu.Visible = False
        Me.ctlWeeklyTimerFri.Visible = False
        Me.ctlWeeklyTimerSat.Visible = False
        Me.ctlWeeklyTimerSun.Visible = False
        Me.ctlWeeklyTimerLunchTimeOff.Visible = False
        Me.ctlWeeklyTimerOverTime.Visible = False
        Me.ctlWeeklyTimerOverTimePassword.Visible = False
    End Sub

    ''' <summary>
    ''' ユーザコントロール初期位置設定
    ''' </summary>
    Private Sub AllInitialize()
        ' All controls dock to fill the same space and overlap; only the one made visible after
        ' AllOff can be seen.
        Me.ctlWeeklyTimerEnable.Dock = DockStyle.Fill
        Me.ctlWeeklyTimerMon.Dock = DockStyle.Fill
        Me.ctlWeeklyTimerTue.Dock = DockStyle.Fill
        Me.ctlWeeklyTimerWed.Dock = DockStyle.Fill
        Me.ctlWeeklyTimerThu.Dock = DockStyle.Fill
        Me.ctlWeeklyTimerFri.Dock = DockStyle.Fill
        Me.ctlWeeklyTimerSat.Dock = DockStyle.Fill
        Me.ctlWeeklyTimerSun.Dock = DockStyle.Fill
        Me.ctlWeeklyTimerLunchTimeOff.Dock = DockStyle.Fill
        Me.ctlWeeklyTimerOverTime.Dock = DockStyle.Fill
        Me.ctlWeeklyTimerOverTimePassword.Dock = DockStyle.Fill
    End Sub

    ''' <summary>
    ''' ユーザコントロールのイベントをハンドリングするイベントハンドラをアドオン
    ''' </summary>
    Private Sub AddHandlerProcess()
        ' Each control gets its own handler, so each change is reported with that control's own
        ' TypeAdminSetting value.
        AddHandler ctlWeeklyTimerEnable.DataChanged, AddressOf ctlWeeklyTimerEnable_DataChanged
        AddHandler ctlWeeklyTimerMon.DataChanged, AddressOf ctlWeeklyTimerMon_DataChanged
        AddHandler ctlWeeklyTimerTue.DataChanged, AddressOf ctlWeeklyTimerTue_DataChanged
        AddHandler ctlWeeklyTimerWed.DataChanged, AddressOf ctlWeeklyTimerWed_DataChanged
        AddHandler ctlWeeklyTimerThu.DataChanged, AddressOf ctlWeeklyTimerThu_DataChanged
        AddHandler ctlWeeklyTimerFri.DataChanged, AddressOf ctlWeeklyTimerFri_DataChanged
        AddHandler ctlWeeklyTimerSat.DataChanged, AddressOf ctlWeeklyTimerSat_DataChanged
        AddHandler ctlWeeklyTimerSun.DataChanged, AddressOf ctlWeeklyTimerSun_DataChanged
        AddHandler ctlWeeklyTimerLunchTimeOff.DataChanged, AddressOf ctlWeeklyTimerLunchTimeOff_DataChanged
        AddHandler ctlWeeklyTimerOverTime.DataChanged, AddressOf ctlWeeklyTimerOverTime_DataChanged
        AddHandler ctlWeeklyTimerOverTimePassword.DataChanged, AddressOf ctlWeeklyTimerOverTimePassword_DataChanged
    End Sub

    ''' <summary>
    ''' Each handler passes the same TypeAdminSetting value that InitForm gave the control's row,
    ''' together with the shared parameter and device info; a new control needs a matching pair.
    ''' </summary>
    Private Sub ctlWeeklyTimerEnable_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlWeeklyTimerEnable, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlWeeklyTimerMon_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlWeeklyTimerMon, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlWeeklyTimerTue_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlWeeklyTimerTue, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlWeeklyTimerWed_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlWeeklyTimerWed, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlWeeklyTimerThu_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlWeeklyTimerThu, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlWeeklyTimerFri_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlWeeklyTimerFri, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlWeeklyTimerSat_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlWeeklyTimerSat, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlWeeklyTimerSun_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlWeeklyTimerSun, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlWeeklyTimerLunchTimeOff_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlWeeklyTimerLunchTimeOff, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlWeeklyTimerOverTime_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlWeeklyTimerOverTime, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlWeeklyTimerOverTimePassword_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlWeeklyTimerOverTimePassword, m_ParameterInfo, m_DeviceInfo)
    End Sub

#End Region

    ''' <summary>
    ''' The device values are loaded when the control is loaded.
    ''' </summary>
    Private Sub MfpWeeklyTimerSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles MyBase.Load

        ' Load is the only place where values are loaded, list rows are built and change handlers
        ' are attached, in that order.
        Me.ObjectToGUI()
    End Sub

    Public Function ReviewSubItem() As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag
        ' This passes the same -1 that myInit gave to the CControl constructor.
        Return Me.myControl.ReviewSubItem(-1)
    End Function

End Class
End Namespace
