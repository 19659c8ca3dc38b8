Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent

Namespace GUI.MdiChild.AdminSetting
''' <summary>
''' Administrator root page: device name, serial number, location and the administrator contact.
''' </summary>
Public Class MfpAdminSetting
    Inherits AbstractMfpView

    ''' <summary>
    ''' Created in myInit from the admin setting of DeviceDataB02 and lstSetting. Row creation,
    ''' panel switching, change handling and ReviewSubItem all go through this one instance.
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
        ' The base constructor must run first, because myInit reads m_DeviceInfo and
        ' m_ParameterInfo.
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        ' Creates lstSetting, ToolTip1, the labels and the six ctl controls, so it must come
        ' before myInit, which uses all of them.
        Me.InitializeComponent()
        ' In myInit, InitControl receives Nothing as its device argument, while the fax pages pass
        ' m_DeviceInfo. Values still reach the controls later, through ObjectToGUI.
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
        Me.myControl.InitControl(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminRootType, m_ParameterInfo, Nothing)

        ' 各種コントロールの初期位置を合わせる
        Me.AllInitialize()

        ' Follows AllInitialize. The list is left without rows until InitForm runs from the Load
        ' handler.
        Me.myControl.InitListView(22, False)

    End Sub

    ''' <summary>
    ''' リストビューのアイテムを初期化
    ''' </summary>
    Private Sub InitForm()
        With Me.myControl
            ' Row creation is bracketed by BeginUpdateListView and EndUpdateListView, so the six
            ' rows cause one redraw.
            .BeginUpdateListView()

            ' The order of these six calls sets the row order that the selection handler relies
            ' on. Moving a call changes which panel a row opens.
            .CreateViewSubItem("ColumnName_DeviceName", CConst.TypeAdminSetting.ctlDeviceName, myTypeList)
            .CreateViewSubItem("ColumnName_SerialNumber", CConst.TypeAdminSetting.ctlSerialNumber, myTypeList)
            .CreateViewSubItem("ColumnName_Location", CConst.TypeAdminSetting.ctlLocation, myTypeList)
            .CreateViewSubItem("ColumnName_AdminName", CConst.TypeAdminSetting.ctlAdminName, myTypeList)
            .CreateViewSubItem("ColumnName_AdminPhone", CConst.TypeAdminSetting.ctlAdminPhone, myTypeList)
            .CreateViewSubItem("ColumnName_AdminEmail", CConst.TypeAdminSetting.ctlAdminEmail, myTypeList)

            ' Must follow the last CreateViewSubItem. Any row added after it would be created
            ' outside the update bracket.
            .EndUpdateListView()
        End With
    End Sub

    ''' <summary>
    ''' 機器情報を表示
    ''' </summary>
    Private Sub ObjectToGUI()
        ' Values come from two branches of the admin setting. The device name, serial number and
        ' location are read from DeviceDetailInfo.DeviceGeneralInfo, and the administrator name,
        ' phone and email from PermanentSetting.Admin.
        With m_DeviceInfo.DeviceData.DeviceAdminSetting
            ' The device name and the location both come from UserContanct, while the serial
            ' number sits directly on DeviceGeneralInfo.
            ctlDeviceName.SetData(.DeviceDetailInfo.DeviceGeneralInfo.UserContanct.Name)
            ctlSerialNumber.SetData(.DeviceDetailInfo.DeviceGeneralInfo.SerialNumber)
            ctlLocation.SetData(.DeviceDetailInfo.DeviceGeneralInfo.UserContanct.Location)
            ctlAdminName.SetData(.PermanentSetting.Admin.Name)
            ctlAdminPhone.SetData(.PermanentSetting.Admin.InternalTelephone)
            ctlAdminEmail.SetData(.PermanentSetting.Admin.Address)
        End With
        ' Values are loaded before the handlers are attached, so loading flags nothing as edited.
        InitForm()

        ' The handlers are attached only here, once the values are in place. Because the Load
        ' handler is the only caller, each DataChanged event has exactly one handler.
        AddHandlerProcess()
    End Sub

    ''' <summary>
    ''' GUIの情報を機器情報に変換して返す
    ''' </summary>
    Public Sub GUIToObject(ByRef objDeviceAdminSetting As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceAdminSetting)
        ' Writes back along the same paths ObjectToGUI reads, into the object the caller passes.
        ' Any field added to one method must be added to the other.
        With objDeviceAdminSetting
            ctlDeviceName.GetData(.DeviceDetailInfo.DeviceGeneralInfo.UserContanct.Name)
            ctlSerialNumber.GetData(.DeviceDetailInfo.DeviceGeneralInfo.SerialNumber)
            ctlLocation.GetData(.DeviceDetailInfo.DeviceGeneralInfo.UserContanct.Location)
            ' The three administrator fields go to PermanentSetting.Admin, so they are written
            ' separately from the DeviceDetailInfo fields above.
            ctlAdminName.GetData(.PermanentSetting.Admin.Name)
            ctlAdminPhone.GetData(.PermanentSetting.Admin.InternalTelephone)
            ctlAdminEmail.GetData(.PermanentSetting.Admin.Address)
        End With
    End Sub

    ''' <summary>
    ''' ListView内で選択中の項目が変わったときの処理を行う
    ''' </summary>
    Private Sub lstSetting_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles lstSetting.SelectedIndexChanged

        ' A deselect also raises SelectedIndexChanged, with no selected index. This guard keeps
        ' that case from hiding the panels or indexing myTypeList. For example, selecting the
        ' fourth row gives index 3, and by InitForm's order myTypeList(3) is ctlAdminName.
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
        ' All six panels are turned off first, so only the panel that VisibleTargetPanel then
        ' shows stays visible in the shared docked area.
        Me.ctlDeviceName.Visible = False
        Me.ctlSerialNumber.Visible = False
        Me.ctlLocation.Visible = False
        Me.ctlAdminName.Visible = False
        Me.ctlAdminPhone.Visible = False
        Me.ctlAdminEmail.Visible = False
    End Sub

    ''' <summary>
    ''' ユーザコントロール初期位置設定
    ''' </summary>
    Private Sub AllInitialize()
        ' Every panel is docked to fill the same space, so the panels overlap and only their
        ' Visible state decides which one is seen. A panel added to the page needs a line here and
        ' in AllOff.
        Me.ctlDeviceName.Dock = DockStyle.Fill
        Me.ctlSerialNumber.Dock = DockStyle.Fill
        Me.ctlLocation.Dock = DockStyle.Fill
        Me.ctlAdminName.Dock = DockStyle.Fill
        Me.ctlAdminPhone.Dock = DockStyle.Fill
        Me.ctlAdminEmail.Dock = DockStyle.Fill
    End Sub

    ''' <summary>
    ''' ユーザコントロールのイベントをハンドリングするイベントハンドラをアドオン
    ''' </summary>
    Private Sub AddHandlerProcess()
        ' One handler is attached per control. Each must point to the handler carrying the same
        ' TypeAdminSetting constant, or edits are attributed to the wrong setting.
        AddHandler ctlDeviceName.DataChanged, AddressOf ctlDeviceName_DataChanged
        AddHandler ctlSerialNumber.DataChanged, AddressOf ctlSerialNumber_DataChanged
        AddHandler ctlLocation.DataChanged, AddressOf ctlLocation_DataChanged
        AddHandler ctlAdminName.DataChanged, AddressOf ctlAdminName_DataChanged
        AddHandler ctlAdminPhone.DataChanged, AddressOf ctlAdminPhone_DataChanged
        AddHandler ctlAdminEmail.DataChanged, AddressOf ctlAdminEmail_DataChanged
    End Sub

    Private Sub ctlDeviceName_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Reports this change to myControl, keyed by ctlDeviceName and passing the shared
        ' parameter and device info. The other five handlers differ only in the constant.
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlDeviceName, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlSerialNumber_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlSerialNumber, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlLocation_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlLocation, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlAdminName_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlAdminName, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlAdminPhone_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlAdminPhone, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlAdminEmail_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlAdminEmail, m_ParameterInfo, m_DeviceInfo)
    End Sub

#End Region

    ''' <summary>
    ''' The device values are loaded when the control is loaded.
    ''' </summary>
    Private Sub MfpAdminSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles MyBase.Load

        ' Rows, values and handlers are set up here, at Load, not in the constructor, which only
        ' prepares the controls and the empty list.
        Me.ObjectToGUI()
    End Sub

    Public Function ReviewSubItem() As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag
        ' Passes the same -1 that the CControl constructor received and returns myControl's edit
        ' flag for this page.
        Return Me.myControl.ReviewSubItem(-1)
    End Function

End Class
End Namespace
