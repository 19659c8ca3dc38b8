Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent

Namespace GUI.MdiChild.AdminSetting.Network
''' <summary>
''' IPP page: enable, accepted operations, printer information and URIs, and IPP authentication.
''' </summary>
Public Class MfpIppSetting
    Inherits AbstractMfpView

    ''' <summary>
    ''' Built in myInit against DeviceDataB02.DeviceAdminSetting and lstSetting; InitForm, the
    ''' selection handler, every DataChanged handler and ReviewSubItem all call through it.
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
        ' Runs before myInit, which reads the inherited m_DeviceInfo and m_ParameterInfo given to
        ' this constructor.
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        ' The twenty ctlIpp controls, lstSetting, ToolTip1 and the title labels come from the
        ' designer and are used by myInit, so they must be created first.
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
        Me.myControl.InitControl(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIppType, m_ParameterInfo, Nothing)

        ' 各種コントロールの初期位置を合わせる
        Me.AllInitialize()

        ' AllInitialize has docked all twenty controls by now; rows are added only later, when
        ' Load runs ObjectToGUI and then InitForm.
        Me.myControl.InitListView(22, False)

    End Sub

    ''' <summary>
    ''' リストビューのアイテムを初期化
    ''' </summary>
    Private Sub InitForm()
        ' Twenty rows in a fixed order that the selection handler relies on through myTypeList;
        ' indices run from 0 for ctlIppSetting to 19 for ctlIppAuthSetting.
        With Me.myControl
            .BeginUpdateListView()

            ' Each call pairs a ColumnName_ key with the TypeAdminSetting member of one control;
            ' ctlIppSetting and ctlIppAcceptingJob are the plain switches at rows 0 and 1.
            .CreateViewSubItem("ColumnName_IppSetting", CConst.TypeAdminSetting.ctlIppSetting, myTypeList)
            .CreateViewSubItem("ColumnName_IppAcceptingJob", CConst.TypeAdminSetting.ctlIppAcceptingJob, myTypeList)
            ' Rows 2 to 7, PrintJob through PrinterAttribute, are each backed in ObjectToGUI by
            ' the IsEnable of one OperationList entry.
            .CreateViewSubItem("ColumnName_IppPrintJob", CConst.TypeAdminSetting.ctlIppPrintJob, myTypeList)
            ' ctlIppJobEnable at index 3 is loaded from the ValidateJob entry.
            .CreateViewSubItem("ColumnName_IppJobEnable", CConst.TypeAdminSetting.ctlIppJobEnable, myTypeList)
            .CreateViewSubItem("ColumnName_IppJobCancel", CConst.TypeAdminSetting.ctlIppJobCancel, myTypeList)
            .CreateViewSubItem("ColumnName_IppJobAttribute", CConst.TypeAdminSetting.ctlIppJobAttribute, myTypeList)
            ' ctlIppJobOperation at index 6 is loaded from the GetJobs entry.
            .CreateViewSubItem("ColumnName_IppJobOperation", CConst.TypeAdminSetting.ctlIppJobOperation, myTypeList)
            .CreateViewSubItem("ColumnName_IppPrinterAttribute", CConst.TypeAdminSetting.ctlIppPrinterAttribute, myTypeList)
            ' PrinterName, Location and Info follow at indices 8 to 10.
            .CreateViewSubItem("ColumnName_IppPrinterName", CConst.TypeAdminSetting.ctlIppPrinterName, myTypeList)
            .CreateViewSubItem("ColumnName_IppLocation", CConst.TypeAdminSetting.ctlIppLocation, myTypeList)
            .CreateViewSubItem("ColumnName_IppInfo", CConst.TypeAdminSetting.ctlIppInfo, myTypeList)
            ' Example: selecting the twelfth row gives index 11, so the handler passes
            ' ctlIppPrinterUri1 to VisibleTargetPanel; URI 8 ends up at index 18.
            .CreateViewSubItem("ColumnName_IppPrinterUri1", CConst.TypeAdminSetting.ctlIppPrinterUri1, myTypeList)
            .CreateViewSubItem("ColumnName_IppPrinterUri2", CConst.TypeAdminSetting.ctlIppPrinterUri2, myTypeList)
            .CreateViewSubItem("ColumnName_IppPrinterUri3", CConst.TypeAdminSetting.ctlIppPrinterUri3, myTypeList)
            .CreateViewSubItem("ColumnName_IppPrinterUri4", CConst.TypeAdminSetting.ctlIppPrinterUri4, myTypeList)
            .CreateViewSubItem("ColumnName_IppPrinterUri5", CConst.TypeAdminSetting.ctlIppPrinterUri5, myTypeList)
            .CreateViewSubItem("ColumnName_IppPrinterUri6", CConst.TypeAdminSetting.ctlIppPrinterUri6, myTypeList)
            ' Rows for URI 7 and 8 are added regardless of what PrinterUriList holds, so their
            ' panels can be selected even when ObjectToGUI skipped filling them.
            .CreateViewSubItem("ColumnName_IppPrinterUri7", CConst.TypeAdminSetting.ctlIppPrinterUri7, myTypeList)
            .CreateViewSubItem("ColumnName_IppPrinterUri8", CConst.TypeAdminSetting.ctlIppPrinterUri8, myTypeList)
            ' The authentication row comes last at index 19; it carries six values through one
            ' control.
            .CreateViewSubItem("ColumnName_IppAuthSetting", CConst.TypeAdminSetting.ctlIppAuthSetting, myTypeList)

            .EndUpdateListView()
        End With
    End Sub

    ''' <summary>
    ''' 機器情報を表示
    ''' </summary>
    Private Sub ObjectToGUI()
        ' Loads from DeviceData, whereas CControl was built from DeviceDataB02; a setting added
        ' here must also be read back at the same path in GUIToObject.
        With m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ipp
            ' IsEnable and IsAcceptingJob map straight to their own controls.
            ctlIppSetting.SetData(.IsEnable)
            ctlIppAcceptingJob.SetData(.IsAcceptingJob)
            ' Each operation is looked up by a type string and its IsEnable is loaded; the lookup
            ' result is used without a check, so all six types must be present in OperationList.
            ctlIppPrintJob.SetData(.OperationList.GetItemByType("PrintJob").IsEnable)
            ' Control names don't match the type strings one to one: ctlIppJobEnable reads
            ' ValidateJob and ctlIppJobOperation reads GetJobs, pairings GUIToObject repeats.
            ctlIppJobEnable.SetData(.OperationList.GetItemByType("ValidateJob").IsEnable)
            ctlIppJobCancel.SetData(.OperationList.GetItemByType("CancelJob").IsEnable)
            ctlIppJobAttribute.SetData(.OperationList.GetItemByType("GetJobAttributes").IsEnable)
            ctlIppJobOperation.SetData(.OperationList.GetItemByType("GetJobs").IsEnable)
            ctlIppPrinterAttribute.SetData(.OperationList.GetItemByType("GetPrinterAttributes").IsEnable)
            ' PrinterName, Location and Info are plain single values, one control each.
            ctlIppPrinterName.SetData(.PrinterName)
            ctlIppLocation.SetData(.Location)
            ctlIppInfo.SetData(.Info)
            ' URI entries are found by index strings "1" to "8"; entries 1 to 6 are used unchecked
            ' and must exist in PrinterUriList.
            ctlIppPrinterUri1.SetData(.PrinterUriList.GetItemByIndex("1").Uri)
            ctlIppPrinterUri2.SetData(.PrinterUriList.GetItemByIndex("2").Uri)
            ctlIppPrinterUri3.SetData(.PrinterUriList.GetItemByIndex("3").Uri)
            ctlIppPrinterUri4.SetData(.PrinterUriList.GetItemByIndex("4").Uri)
            ctlIppPrinterUri5.SetData(.PrinterUriList.GetItemByIndex("5").Uri)
            ctlIppPrinterUri6.SetData(.PrinterUriList.GetItemByIndex("6").Uri)
            ' Entries 7 and 8 may be absent; then SetData is not called and ctlIppPrinterUri7 or
            ' ctlIppPrinterUri8 keeps whatever it held after construction.
            If Not .PrinterUriList.GetItemByIndex("7") Is Nothing Then ctlIppPrinterUri7.SetData(.PrinterUriList.GetItemByIndex("7").Uri)
            If Not .PrinterUriList.GetItemByIndex("8") Is Nothing Then ctlIppPrinterUri8.SetData(.PrinterUriList.GetItemByIndex("8").Uri)
            ' Six arguments in a fixed order, IsEnable, AuthenticationType, UserName,
            ' IsPasswordEnable, Password, Realm; GetData in GUIToObject takes them in the same
            ' order, which must be kept.
            ctlIppAuthSetting.SetData(.IppAuthentication.IsEnable, .IppAuthentication.AuthenticationType, .IppAuthentication.UserName, .IppAuthentication.IsPasswordEnable, .IppAuthentication.Password, .IppAuthentication.Realm)
        End With
        ' Values are loaded before the handlers are attached, so loading flags nothing as edited.
        InitForm()

        ' Attached after the values and rows exist; from then on a DataChanged from any of the
        ' twenty controls reaches DataChengedProcess.
        AddHandlerProcess()
    End Sub

    ''' <summary>
    ''' GUIの情報を機器情報に変換して返す
    ''' </summary>
    Public Sub GUIToObject(ByRef objDeviceAdminSetting As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceAdminSetting)
        ' Writes into the object the caller passes, not into m_DeviceInfo, using the same paths
        ' and lookups as ObjectToGUI in the same order.
        With objDeviceAdminSetting.NetworkSetting.Ipp
            ' The first two writes go straight to IsEnable and IsAcceptingJob.
            ctlIppSetting.GetData(.IsEnable)
            ctlIppAcceptingJob.GetData(.IsAcceptingJob)
            ' Lookups by type string again assume the operation exists in the caller's
            ' OperationList, as on load.
            ctlIppPrintJob.GetData(.OperationList.GetItemByType("PrintJob").IsEnable)
            ctlIppJobEnable.GetData(.OperationList.GetItemByType("ValidateJob").IsEnable)
            ctlIppJobCancel.GetData(.OperationList.GetItemByType("CancelJob").IsEnable)
            ctlIppJobAttribute.GetData(.OperationList.GetItemByType("GetJobAttributes").IsEnable)
            ctlIppJobOperation.GetData(.OperationList.GetItemByType("GetJobs").IsEnable)
            ctlIppPrinterAttribute.GetData(.OperationList.GetItemByType("GetPrinterAttributes").IsEnable)
            ' Single values again, back into PrinterName, Location and Info of the caller's
            ' object.
            ctlIppPrinterName.GetData(.PrinterName)
            ctlIppLocation.GetData(.Location)
            ctlIppInfo.GetData(.Info)
            ' URIs 1 to 6 are written through unchecked lookups on the caller's PrinterUriList.
            ctlIppPrinterUri1.GetData(.PrinterUriList.GetItemByIndex("1").Uri)
            ctlIppPrinterUri2.GetData(.PrinterUriList.GetItemByIndex("2").Uri)
            ctlIppPrinterUri3.GetData(.PrinterUriList.GetItemByIndex("3").Uri)
            ctlIppPrinterUri4.GetData(.PrinterUriList.GetItemByIndex("4").Uri)
            ctlIppPrinterUri5.GetData(.PrinterUriList.GetItemByIndex("5").Uri)
            ctlIppPrinterUri6.GetData(.PrinterUriList.GetItemByIndex("6").Uri)
            ' When entry 7 or 8 is missing from the caller's list, the matching control's value is
            ' not written anywhere.
            If Not .PrinterUriList.GetItemByIndex("7") Is Nothing Then ctlIppPrinterUri7.GetData(.PrinterUriList.GetItemByIndex("7").Uri)
            If Not .PrinterUriList.GetItemByIndex("8") Is Nothing Then ctlIppPrinterUri8.GetData(.PrinterUriList.GetItemByIndex("8").Uri)
            ' Same six values and order as the SetData call on load.
            ctlIppAuthSetting.GetData(.IppAuthentication.IsEnable, .IppAuthentication.AuthenticationType, .IppAuthentication.UserName, .IppAuthentication.IsPasswordEnable, .IppAuthentication.Password, .IppAuthentication.Realm)
        End With
    End Sub

    ''' <summary>
    ''' ListView内で選択中の項目が変わったときの処理を行う
    ''' </summary>
    Private Sub lstSetting_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles lstSetting.SelectedIndexChanged

        ' Count is 0 while a ListView selection is being cleared, which also raises this event;
        ' nothing changes then. Only the first selected index is looked up in myTypeList.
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
        ' Lists all twenty controls; a control left out would remain visible next to the one
        ' VisibleTargetPanel shows.
        Me.ctlIppSetting.Visible = False
        Me.ctlIppAcceptingJob.Visible = False
        Me.ctlIppPrintJob.Visible = False
        Me.ctlIppJobEnable.Visible = False
        Me.ctlIppJobCancel.Visible = False
        Me.ctlIppJobAttribute.Visible = False
        Me.ctlIppJobOperation.Visible = False
        Me.ctlIppPrinterAttribute.Visible = False
        Me.ctlIppPrinterName.Visible = False
        Me.ctlIppLocation.Visible = False
        Me.ctlIppInfo.Visible = False
        Me.ctlIppPrinterUri1.Visible = False
        Me.ctlIppPrinterUri2.Visible = False
        Me.ctlIppPrinterUri3.Visible = False
        Me.ctlIppPrinterUri4.Visible = False
        Me.ctlIppPrinterUri5.Visible = False
        Me.ctlIppPrinterUri6.Visible = False
        ' URI 7 and 8 are hidden like the rest even when their entries were not loaded.
        Me.ctlIppPrinterUri7.Visible = False
        Me.ctlIppPrinterUri8.Visible = False
        Me.ctlIppAuthSetting.Visible = False
    End Sub

    ''' <summary>
    ''' ユーザコントロール初期位置設定
    ''' </summary>
    Private Sub AllInitialize()
        ' Dock Fill makes each control fill its container, so visibility alone decides which panel
        ' is seen; called once from myInit.
        Me.ctlIppSetting.Dock = DockStyle.Fill
        Me.ctlIppAcceptingJob.Dock = DockStyle.Fill
        Me.ctlIppPrintJob.Dock = DockStyle.Fill
        Me.ctlIppJobEnable.Dock = DockStyle.Fill
        Me.ctlIppJobCancel.Dock = DockStyle.Fill
        Me.ctlIppJobAttribute.Dock = DockStyle.Fill
        Me.ctlIppJobOperation.Dock = DockStyle.Fill
        Me.ctlIppPrinterAttribute.Dock = DockStyle.Fill
        Me.ctlIppPrinterName.Dock = DockStyle.Fill
        Me.ctlIppLocation.Dock = DockStyle.Fill
        Me.ctlIppInfo.Dock = DockStyle.Fill
        Me.ctlIppPrinterUri1.Dock = DockStyle.Fill
        Me.ctlIppPrinterUri2.Dock = DockStyle.Fill
        Me.ctlIppPrinterUri3.Dock = DockStyle.Fill
        Me.ctlIppPrinterUri4.Dock = DockStyle.Fill
        Me.ctlIppPrinterUri5.Dock = DockStyle.Fill
        Me.ctlIppPrinterUri6.Dock = DockStyle.Fill
        ' URI 7 and 8 are docked unconditionally as well.
        Me.ctlIppPrinterUri7.Dock = DockStyle.Fill
        Me.ctlIppPrinterUri8.Dock = DockStyle.Fill
        Me.ctlIppAuthSetting.Dock = DockStyle.Fill
    End Sub

    ''' <summary>
    ''' ユーザコントロールのイベントをハンドリングするイベントハンドラをアドオン
    ''' </summary>
    Private Sub AddHandlerProcess()
        ' Bound with AddHandler rather than Handles so no change is handled until ObjectToGUI
        ' calls this on Load.
        AddHandler ctlIppSetting.DataChanged, AddressOf ctlIppSetting_DataChanged
        AddHandler ctlIppAcceptingJob.DataChanged, AddressOf ctlIppAcceptingJob_DataChanged
        AddHandler ctlIppPrintJob.DataChanged, AddressOf ctlIppPrintJob_DataChanged
        AddHandler ctlIppJobEnable.DataChanged, AddressOf ctlIppJobEnable_DataChanged
        AddHandler ctlIppJobCancel.DataChanged, AddressOf ctlIppJobCancel_DataChanged
        AddHandler ctlIppJobAttribute.DataChanged, AddressOf ctlIppJobAttribute_DataChanged
        AddHandler ctlIppJobOperation.DataChanged, AddressOf ctlIppJobOperation_DataChanged
        AddHandler ctlIppPrinterAttribute.DataChanged, AddressOf ctlIppPrinterAttribute_DataChanged
        AddHandler ctlIppPrinterName.DataChanged, AddressOf ctlIppPrinterName_DataChanged
        AddHandler ctlIppLocation.DataChanged, AddressOf ctlIppLocation_DataChanged
        AddHandler ctlIppInfo.DataChanged, AddressOf ctlIppInfo_DataChanged
        AddHandler ctlIppPrinterUri1.DataChanged, AddressOf ctlIppPrinterUri1_DataChanged
        AddHandler ctlIppPrinterUri2.DataChanged, AddressOf ctlIppPrinterUri2_DataChanged
        AddHandler ctlIppPrinterUri3.DataChanged, AddressOf ctlIppPrinterUri3_DataChanged
        AddHandler ctlIppPrinterUri4.DataChanged, AddressOf ctlIppPrinterUri4_DataChanged
        AddHandler ctlIppPrinterUri5.DataChanged, AddressOf ctlIppPrinterUri5_DataChanged
        AddHandler ctlIppPrinterUri6.DataChanged, AddressOf ctlIppPrinterUri6_DataChanged
        AddHandler ctlIppPrinterUri7.DataChanged, AddressOf ctlIppPrinterUri7_DataChanged
        AddHandler ctlIppPrinterUri8.DataChanged, AddressOf ctlIppPrinterUri8_DataChanged
        AddHandler ctlIppAuthSetting.DataChanged, AddressOf ctlIppAuthSetting_DataChanged
    End Sub

    ''' <summary>
    ''' Every handler in this region passes its own control's TypeAdminSetting member with
    ''' m_ParameterInfo and m_DeviceInfo; the member must match the control or the change is
    ''' reported under another setting.
    ''' </summary>
    Private Sub ctlIppSetting_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIppSetting, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlIppAcceptingJob_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIppAcceptingJob, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlIppPrintJob_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIppPrintJob, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlIppJobEnable_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIppJobEnable, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlIppJobCancel_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIppJobCancel, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlIppJobAttribute_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIppJobAttribute, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlIppJobOperation_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIppJobOperation, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlIppPrinterAttribute_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIppPrinterAttribute, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlIppPrinterName_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIppPrinterName, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlIppLocation_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIppLocation, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlIppInfo_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIppInfo, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' The eight URI handlers differ only in the member passed; URI 7 and 8 handlers are attached
    ''' even when those entries were not loaded.
    ''' </summary>
    Private Sub ctlIppPrinterUri1_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIppPrinterUri1, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlIppPrinterUri2_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIppPrinterUri2, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlIppPrinterUri3_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIppPrinterUri3, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlIppPrinterUri4_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIppPrinterUri4, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlIppPrinterUri5_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIppPrinterUri5, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlIppPrinterUri6_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIppPrinterUri6, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlIppPrinterUri7_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIppPrinterUri7, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlIppPrinterUri8_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIppPrinterUri8, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' The authentication panel's six values are reported under the single member
    ''' ctlIppAuthSetting.
    ''' </summary>
    Private Sub ctlIppAuthSetting_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIppAuthSetting, m_ParameterInfo, m_DeviceInfo)
    End Sub

#End Region

    ''' <summary>
    ''' The device values are loaded when the control is loaded.
    ''' </summary>
    Private Sub MfpIppSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles MyBase.Load

        ' Builds values, rows and handlers in that order, all after the constructor has run
        ' myInit.
        Me.ObjectToGUI()
    End Sub

    Public Function ReviewSubItem() As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag
        ' -1 repeats the last argument given to the CControl constructor; the result is the edit
        ' flag CControl reports for this page.
        Return Me.myControl.ReviewSubItem(-1)
    End Function

End Class
End Namespace
