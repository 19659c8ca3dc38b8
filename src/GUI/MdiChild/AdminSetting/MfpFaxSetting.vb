Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent

Namespace GUI.MdiChild.AdminSetting
''' <summary>
''' Fax page: sender ID and names, TTI/RTI, dialling and line monitor settings of the permanent fax settings.
''' </summary>
Public Class MfpFaxSetting
    Inherits AbstractMfpView

    ''' <summary>
    ''' One CControl instance, created in myInit over the admin setting of DeviceDataB02 and
    ''' lstSetting. It serves every step of the page: building the 14 rows, showing a panel for the
    ''' selected row, reacting to changes and reporting the edit state.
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
        ' The base constructor runs first, so m_DeviceInfo and m_ParameterInfo exist before myInit
        ' reads them.
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        ' The designer code creates lstSetting, ToolTip1, the labels and the 14 ctl controls.
        ' myInit uses them, so this call must come before it.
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
        Me.myControl.InitControl(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminFaxRootType, m_ParameterInfo, m_DeviceInfo)

        ' 各種コントロールの初期位置を合わせる
        Me.AllInitialize()

        ' Runs after InitControl and AllInitialize. The rows are added only later, when InitForm
        ' runs from the Load handler.
        Me.myControl.InitListView(22, False)

    End Sub

    ''' <summary>
    ''' リストビューのアイテムを初期化
    ''' </summary>
    Private Sub InitForm()
        With Me.myControl
            ' The 14 rows are added inside BeginUpdateListView and EndUpdateListView, so the list
            ' is redrawn once for the whole set.
            .BeginUpdateListView()

            ' The order of these calls is the row order, and myTypeList is read by that index. For
            ' example, index 11 is the twelfth call, ctlAnsweringDevice, and index 0 is ctlFaxID.
            .CreateViewSubItem("ColumnName_AdminFaxID", CConst.TypeAdminSetting.ctlFaxID, myTypeList)
            .CreateViewSubItem("ColumnName_AdminFaxIdName", CConst.TypeAdminSetting.ctlFaxIdName, myTypeList)
            .CreateViewSubItem("ColumnName_AdminTtiInfo", CConst.TypeAdminSetting.ctlTtiInfo, myTypeList)
            .CreateViewSubItem("ColumnName_AdminRtiInfo", CConst.TypeAdminSetting.ctlRtiInfo, myTypeList)
            .CreateViewSubItem("ColumnName_PrintReceiversName", CConst.TypeAdminSetting.ctlPrintReceiversName, myTypeList)
            ' The dial type row here edits Fax.CircuitParameter.DialType. The second line's dial
            ' type lives under MultiLinesSetting and is edited on the multi-line page.
            .CreateViewSubItem("ColumnName_DialType", CConst.TypeAdminSetting.ctlDialType, myTypeList)
            .CreateViewSubItem("ColumnName_AdminReceiveType", CConst.TypeAdminSetting.ctlReceiveType, myTypeList)
            .CreateViewSubItem("ColumnName_AdminNumberOfReceive", CConst.TypeAdminSetting.ctlNumberOfReceive, myTypeList)
            .CreateViewSubItem("ColumnName_AdminNumberOfRedial", CConst.TypeAdminSetting.ctlNumberOfRedial, myTypeList)
            .CreateViewSubItem("ColumnName_AdminIntervalOfRedial", CConst.TypeAdminSetting.ctlIntervalOfRedial, myTypeList)
            ' This one row stands for the auto line change flag and both outer telephone values,
            ' because its control reads and writes all three together.
            .CreateViewSubItem("ColumnName_AdminAutoCircuitChange", CConst.TypeAdminSetting.ctlAutoCircuitChange, myTypeList)
            .CreateViewSubItem("ColumnName_AdminAnsweringDevice", CConst.TypeAdminSetting.ctlAnsweringDevice, myTypeList)
            .CreateViewSubItem("ColumnName_AdminSoundEnable", CConst.TypeAdminSetting.ctlSoundEnable, myTypeList)
            ' The last row, index 13. A new row added after it needs matching lines in
            ' ObjectToGUI, GUIToObject, AllOff, AllInitialize and AddHandlerProcess, and its own
            ' DataChanged handler.
            .CreateViewSubItem("ColumnName_AdminSoundVolume", CConst.TypeAdminSetting.ctlSoundVolume, myTypeList)

            .EndUpdateListView()
        End With
    End Sub

    ''' <summary>
    ''' 機器情報を表示
    ''' </summary>
    Private Sub ObjectToGUI()
        ' Every value on this page comes from PermanentSetting.Fax, spread over its FaxID,
        ' FaxSender, Information and CircuitParameter parts.
        With m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax
            ' The sender ID is taken from FaxID.ID, and the sender name from FaxSender.
            ctlFaxID.SetData(.FaxID.ID)
            ctlFaxIdName.SetData(.FaxSender)
            ' TTI, RTI and the print receivers name flag all sit under Fax.Information.
            ctlTtiInfo.SetData(.Information.Tti)
            ctlRtiInfo.SetData(.Information.Rti)
            ctlPrintReceiversName.SetData(.Information.IsPrintReceiversName)
            ' From here on, the values come from CircuitParameter: dial type, receive type, ring
            ' count, redial count and interval, line change, answering device and the monitor
            ' sound.
            ctlDialType.SetData(.CircuitParameter.DialType)
            ctlReceiveType.SetData(.CircuitParameter.ReceiveType)
            ctlNumberOfReceive.SetData(.CircuitParameter.NumberOfReceive)
            ctlNumberOfRedial.SetData(.CircuitParameter.NumberOfReDial)
            ctlIntervalOfRedial.SetData(.CircuitParameter.IntervalOfReDial)
            ' This control takes three values in one call: IsAutoCircuitChange, plus IsSound and
            ' CallTime from OuterTelephone. GUIToObject passes the same three, in the same order.
            ctlAutoCircuitChange.SetData(.CircuitParameter.IsAutoCircuitChange, .CircuitParameter.OuterTelephone.IsSound, .CircuitParameter.OuterTelephone.CallTime)
            ctlAnsweringDevice.SetData(.CircuitParameter.IsAnsweringDevice)
            ctlSoundEnable.SetData(.CircuitParameter.CircuitMonitorSound.IsEnable)
            ' The monitor sound is split over two controls: ctlSoundEnable holds IsEnable and
            ' ctlSoundVolume holds Volume.
            ctlSoundVolume.SetData(.CircuitParameter.CircuitMonitorSound.Volume)
        End With
        ' Values are loaded before the handlers are attached, so loading flags nothing as edited.
        InitForm()

        ' The handlers are attached only after the SetData calls and InitForm. ObjectToGUI runs
        ' once, from Load, so each DataChanged has a single handler.
        AddHandlerProcess()
    End Sub

    ''' <summary>
    ''' GUIの情報を機器情報に変換して返す
    ''' </summary>
    Public Sub GUIToObject(ByRef objDeviceAdminSetting As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceAdminSetting)
        ' Writes each control's value back along the same paths that ObjectToGUI reads, into the
        ' object the caller passes. The two methods must list the same 14 targets.
        With objDeviceAdminSetting.PermanentSetting.Fax
            ctlFaxID.GetData(.FaxID.ID)
            ctlFaxIdName.GetData(.FaxSender)
            ctlTtiInfo.GetData(.Information.Tti)
            ctlRtiInfo.GetData(.Information.Rti)
            ctlPrintReceiversName.GetData(.Information.IsPrintReceiversName)
            ctlDialType.GetData(.CircuitParameter.DialType)
            ctlReceiveType.GetData(.CircuitParameter.ReceiveType)
            ctlNumberOfReceive.GetData(.CircuitParameter.NumberOfReceive)
            ctlNumberOfRedial.GetData(.CircuitParameter.NumberOfReDial)
            ctlIntervalOfRedial.GetData(.CircuitParameter.IntervalOfReDial)
            ' The argument order must match the SetData call in ObjectToGUI, so each of the three
            ' values returns to the field it came from.
            ctlAutoCircuitChange.GetData(.CircuitParameter.IsAutoCircuitChange, .CircuitParameter.OuterTelephone.IsSound, .CircuitParameter.OuterTelephone.CallTime)
            ctlAnsweringDevice.GetData(.CircuitParameter.IsAnsweringDevice)
            ctlSoundEnable.GetData(.CircuitParameter.CircuitMonitorSound.IsEnable)
            ctlSoundVolume.GetData(.CircuitParameter.CircuitMonitorSound.Volume)
        End With
    End Sub

    ''' <summary>
    ''' ListView内で選択中の項目が変わったときの処理を行う
    ''' </summary>
    Private Sub lstSetting_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles lstSetting.SelectedIndexChanged

        ' SelectedIndexChanged also fires on a deselect, with no selected index. The check leaves
        ' the panels as they are in that case and avoids indexing myTypeList out of range.
        ' SelectedIndices(0) takes the first selected row.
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
        ' All 14 panels are hidden before VisibleTargetPanel shows one. AllInitialize gives them
        ' the same fill-docked area, so any panel left visible would cover the one chosen.
        Me.ctlFaxID.Visible = False
        Me.ctlFaxIdName.Visible = False
        Me.ctlTtiInfo.Visible = False
        Me.ctlRtiInfo.Visible = False
        Me.ctlPrintReceiversName.Visible = False
        Me.ctlDialType.Visible = False
        Me.ctlReceiveType.Visible = False
        Me.ctlNumberOfReceive.Visible = False
        Me.ctlNumberOfRedial.Visible = False
        Me.ctlIntervalOfRedial.Visible = False
        Me.ctlAutoCircuitChange.Visible = False
        Me.ctlAnsweringDevice.Visible = False
        Me.ctlSoundEnable.Visible = False
        Me.ctlSoundVolume.Visible = False
    End Sub

    ''' <summary>
    ''' ユーザコントロール初期位置設定
    ''' </summary>
    Private Sub AllInitialize()
        ' Fill docking stacks all 14 panels in one area, so switching rows only changes visibility
        ' and never layout.
        Me.ctlFaxID.Dock = DockStyle.Fill
        Me.ctlFaxIdName.Dock = DockStyle.Fill
        Me.ctlTtiInfo.Dock = DockStyle.Fill
        Me.ctlRtiInfo.Dock = DockStyle.Fill
        Me.ctlPrintReceiversName.Dock = DockStyle.Fill
        Me.ctlDialType.Dock = DockStyle.Fill
        Me.ctlReceiveType.Dock = DockStyle.Fill
        Me.ctlNumberOfReceive.Dock = DockStyle.Fill
        Me.ctlNumberOfRedial.Dock = DockStyle.Fill
        Me.ctlIntervalOfRedial.Dock = DockStyle.Fill
        Me.ctlAutoCircuitChange.Dock = DockStyle.Fill
        Me.ctlAnsweringDevice.Dock = DockStyle.Fill
        Me.ctlSoundEnable.Dock = DockStyle.Fill
        Me.ctlSoundVolume.Dock = DockStyle.Fill
    End Sub

    ''' <summary>
    ''' ユーザコントロールのイベントをハンドリングするイベントハンドラをアドオン
    ''' </summary>
    Private Sub AddHandlerProcess()
        ' Each line links one control's DataChanged event to the handler that carries its own
        ' TypeAdminSetting constant.
        AddHandler ctlFaxID.DataChanged, AddressOf ctlFaxID_DataChanged
        AddHandler ctlFaxIdName.DataChanged, AddressOf ctlFaxIdName_DataChanged
        AddHandler ctlTtiInfo.DataChanged, AddressOf ctlTtiInfo_DataChanged
        AddHandler ctlRtiInfo.DataChanged, AddressOf ctlRtiInfo_DataChanged
        AddHandler ctlPrintReceiversName.DataChanged, AddressOf ctlPrintReceiversName_DataChanged
        AddHandler ctlDialType.DataChanged, AddressOf ctlDialType_DataChanged
        AddHandler ctlReceiveType.DataChanged, AddressOf ctlReceiveType_DataChanged
        AddHandler ctlNumberOfReceive.DataChanged, AddressOf ctlNumberOfReceive_DataChanged
        AddHandler ctlNumberOfRedial.DataChanged, AddressOf ctlNumberOfRedial_DataChanged
        AddHandler ctlIntervalOfRedial.DataChanged, AddressOf ctlIntervalOfRedial_DataChanged
        ' The single handler for the three-value line change control, so a change to any of those
        ' values reaches myControl as ctlAutoCircuitChange.
        AddHandler ctlAutoCircuitChange.DataChanged, AddressOf ctlAutoCircuitChange_DataChanged
        AddHandler ctlAnsweringDevice.DataChanged, AddressOf ctlAnsweringDevice_DataChanged
        AddHandler ctlSoundEnable.DataChanged, AddressOf ctlSoundEnable_DataChanged
        AddHandler ctlSoundVolume.DataChanged, AddressOf ctlSoundVolume_DataChanged
    End Sub

    Private Sub ctlFaxID_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Hands the change to myControl, keyed by ctlFaxID and passing the shared parameter and
        ' device info. The other 13 handlers differ only in that constant.
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlFaxID, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlFaxIdName_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlFaxIdName, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlTtiInfo_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlTtiInfo, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlRtiInfo_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlRtiInfo, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlPrintReceiversName_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlPrintReceiversName, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlDialType_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlDialType, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlReceiveType_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlReceiveType, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlNumberOfReceive_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlNumberOfReceive, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlNumberOfRedial_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlNumberOfRedial, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlIntervalOfRedial_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIntervalOfRedial, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlAutoCircuitChange_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Keyed by ctlAutoCircuitChange whichever of the control's three values has changed.
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlAutoCircuitChange, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlAnsweringDevice_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlAnsweringDevice, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlSoundEnable_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlSoundEnable, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlSoundVolume_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The last handler, for the volume row. A new row needs a handler like this one, with its
        ' own constant.
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlSoundVolume, m_ParameterInfo, m_DeviceInfo)
    End Sub

#End Region

    ''' <summary>
    ''' The device values are loaded when the control is loaded.
    ''' </summary>
    Private Sub MfpFaxSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles MyBase.Load

        ' The list rows, the device values and the change handlers are all set up here at Load.
        ' The constructor leaves the list empty.
        Me.ObjectToGUI()
    End Sub

    Public Function ReviewSubItem() As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag
        ' Returns the page's edit flag from myControl, passing the same -1 that the CControl
        ' constructor received in myInit.
        Return Me.myControl.ReviewSubItem(-1)
    End Function

End Class
End Namespace
