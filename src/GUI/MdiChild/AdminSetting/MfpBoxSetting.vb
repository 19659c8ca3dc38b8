' Displays three USB-related box settings of a device's admin setting (box scan to USB, USB print,
' USB to box) as a list view whose selected row picks one full-size detail control. On Load,
' ObjectToGUI copies the stored flags from m_DeviceInfo into the controls, then builds the list
' rows and attaches change handlers. GUIToObject copies the control values back into a setting
' object the caller supplies. The shared myControl helper owns the list view, shows the panel for
' the selected row, handles each data change and produces the review result. myTypeList links list
' row indices to setting types.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent

Namespace GUI.MdiChild.AdminSetting
Partial Public Class MfpBoxSetting
    Inherits AbstractMfpView

    ''' <summary>重要なメッセージ</summary>
    Private myMessageBox As CMessageBox
    Private myControl As Common.CControl
    ''' <summary>
    ''' Passed to every CreateViewSubItem call in InitForm and later read with the selected row
    ''' index, so it must line up with the order in which rows are created.
    ''' </summary>
    Private myTypeList() As Common.CConst.TypeAdminSetting

    ''' <summary>
    ''' Constructor
    ''' </summary>
    Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, _
                    ByVal _DeviceInfo As CDevice, _
                    ByVal _ParameterInfo As CParameterInfo)
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で、初期化処理を追加します。
        myInit()
    End Sub

    ''' <summary>
    ''' Top Setting初期化
    ''' </summary>
    Private Sub myInit()
        ' 変数の初期化処理を追加します。
        Me.myMessageBox = New CMessageBox(Me.m_ParameterInfo.MessageBoxTitle)
        ' The helper is created before any other setup because InitControl, InitListView and all
        ' later list, panel and change calls go through it.
        Me.myControl = New Common.CControl(Me, Me.m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, Me.lstSetting, Me.m_ParameterInfo, -1)
        'フォーム部品の初期化を行います。
        'Init form
        CFormUtility.SetControlStyle(Me, ToolTip1)
        'Init Panel
        CTitle.InitPanel(lblName, lblTitle_Acs, lblDetail)
        myControl.InitControl(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminBoxSettingType, m_ParameterInfo, Nothing)

        ' Every control is docked to fill, so whichever one is visible takes the whole detail area
        ' and switching only needs visibility changes.
        Call Me.AllInitialize()

        myControl.InitListView(22, False)
    End Sub

    ''' <summary>
    ''' Init form
    ''' </summary>
    Private Sub InitForm()
        With Me.myControl
            .BeginUpdateListView()
            ' Rows are created in this order. For example, selecting row 1 makes the selection
            ' handler look up myTypeList(1), which should be the USB print type.
            .CreateViewSubItem("ColumnName_BoxScanToUsb", _
                    Common.CConst.TypeAdminSetting.ctlBoxScanToUsb, Me.myTypeList)
            .CreateViewSubItem("ColumnName_UsbPrint", _
                    Common.CConst.TypeAdminSetting.ctlUsbPrint, Me.myTypeList)
            .CreateViewSubItem("ColumnName_UsbToBox", _
                    Common.CConst.TypeAdminSetting.ctlUsbToBox, Me.myTypeList)
            .EndUpdateListView()
        End With
    End Sub

    ''' <summary>
    ''' Object To GUI
    ''' </summary>
    Private Sub ObjectToGUI()
        With Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Box.UsbList

            'ボックスからUSBへの保存 
            Call Me.ctlBoxScanToUsb.SetData(.IsScanToUsb)

            'USBからの印刷 
            Call Me.ctlUsbPrint.SetData(.IsUsbPrint)

            'USBからボックスへの読込 
            Call Me.ctlUsbToBox.SetData(.IsUsbToBox)

        End With

        ' Rows and handlers come after SetData, so loading the stored values cannot raise
        ' DataChanged into the handlers attached below.
        Call Me.InitForm()

        Call Me.AddHandlerProcess()
    End Sub

    ''' <summary>
    ''' GUI To Object
    ''' </summary>
    Public Sub GUIToObject(ByRef objDeviceAdminSetting As CDeviceAdminSetting)
        ' Only the object passed in is written here. m_DeviceInfo is not changed, so the caller
        ' decides where the edited values end up.
        With objDeviceAdminSetting.PermanentSetting.Box.UsbList

            'ボックスからUSBへの保存 
            Call Me.ctlBoxScanToUsb.GetData(.IsScanToUsb)

            'USBからの印刷 
            Call Me.ctlUsbPrint.GetData(.IsUsbPrint)

            'USBからボックスへの読込 
            Call Me.ctlUsbToBox.GetData(.IsUsbToBox)

        End With
    End Sub

    ''' <summary>
    ''' lstSetting_SelectedIndexChanged
    ''' </summary>
    Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, _
                ByVal e As System.EventArgs) Handles lstSetting.SelectedIndexChanged
        '選択されてない時は何もしない。
        If Me.lstSetting.SelectedIndices.Count <= 0 Then Exit Sub

        ' All three controls are hidden first so the previous selection's control is not left
        ' showing alongside the one VisibleTargetPanel is given.
        Me.AllOff()
        Me.myControl.VisibleTargetPanel(myTypeList(Me.lstSetting.SelectedIndices.Item(0)))
    End Sub

    ''' <summary>
    ''' AllOff
    ''' </summary>
    Private Sub AllOff()
        Me.ctlBoxScanToUsb.Visible = False
        Me.ctlUsbPrint.Visible = False
        Me.ctlUsbToBox.Visible = False
    End Sub

    ''' <summary>
    ''' AllInitialize
    ''' </summary>
    Private Sub AllInitialize()
        Me.ctlBoxScanToUsb.Dock = DockStyle.Fill
        Me.ctlUsbPrint.Dock = DockStyle.Fill
        Me.ctlUsbToBox.Dock = DockStyle.Fill
    End Sub

    ''' <summary>
    ''' AddHandlerProcess
    ''' </summary>
    Private Sub AddHandlerProcess()
        AddHandler Me.ctlBoxScanToUsb.DataChanged, AddressOf ctlBoxScanToUsb_DataChanged
        AddHandler Me.ctlUsbPrint.DataChanged, AddressOf ctlUsbPrint_DataChanged
        AddHandler Me.ctlUsbToBox.DataChanged, AddressOf ctlUsbToBox_DataChanged
    End Sub

#Region "ctlBoxScanToUsb"
    ''' <summary>
    ''' The three handlers differ only in the setting type they pass. Each forwards its type,
    ''' together with the parameter and device info, to the helper's shared change processing.
    ''' </summary>
    Private Sub ctlBoxScanToUsb_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlBoxScanToUsb, _
                    Me.m_ParameterInfo, Me.m_DeviceInfo)
    End Sub
#End Region

#Region "ctlUsbPrint"
    Private Sub ctlUsbPrint_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlUsbPrint, _
                    Me.m_ParameterInfo, Me.m_DeviceInfo)
    End Sub
#End Region

#Region "ctlUsbToBox"
    Private Sub ctlUsbToBox_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlUsbToBox, _
                    Me.m_ParameterInfo, Me.m_DeviceInfo)
    End Sub
#End Region

    ''' <summary>
    ''' Read data
    ''' </summary>
    Private Sub MfpBoxSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each Load event runs the full fill sequence, including building the rows and attaching
        ' the handlers.
        ObjectToGUI()
    End Sub

    ''' <summary>
    ''' Review subItem
    ''' </summary>
    Public Function ReviewSubItem() As DataObjectV511s.Device.Common.CEnumDefine.EEditFlag
        ' The review result comes entirely from the helper, which owns the list rows built in
        ' InitForm.
        Return Me.myControl.ReviewSubItem(-1)
    End Function
End Class
End Namespace
