' Provides the form for a device's print service settings, which sit under the network web service
' settings. The constructor runs myInit, which builds the shared CControl helper, fills each
' settings panel to the form and prepares the list view. On Load, ObjectToGUI copies the four
' stored values into their controls, builds the list rows, applies the enable rule and only then
' attaches the change handlers. Picking a list row hides every panel and passes the matching
' setting type to the helper, GUIToObject copies the control values back into the device object,
' and ReviewSubItem reports the edit state.
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device

Namespace GUI.MdiChild.AdminSetting.Network
    Public Class MfpPrintServiceSetting
        Inherits AbstractMfpView

#Region "Field"
        Private myMessageBox As Library.CMessageBox
        ''' <summary>
        ''' Shared helper that this form goes through for list rows, panel selection, change
        ''' processing and edit-state review.
        ''' </summary>
        Private myControl As GUI.MdiChild.AdminSetting.Common.CControl
        ''' <summary>
        ''' Maps list row positions to setting types, so lstSetting_SelectedIndexChanged can use a
        ''' selected index directly as a position in this array.
        ''' </summary>
        Private myTypeList() As Common.CConst.TypeAdminSetting
#End Region

#Region "Constructor"
        Public Sub New(ByVal _DeviceManagementInfo As bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                       ByVal _DeviceInfo As DataObjectV511s.CDevice, _
                       ByVal _ParameterInfo As CParameterInfo)
            ' The base constructor runs first so that m_ParameterInfo and m_DeviceInfo are already
            ' set when myInit reads them after InitializeComponent has created the designer
            ' controls.
            MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            ' この呼び出しは、Windows フォーム デザイナで必要です。
            InitializeComponent()

            ' InitializeComponent() 呼び出しの後で初期化を追加します。
            myInit()

        End Sub
#End Region

#Region "Initialize"
        ''' <summary>
        ''' 初期化処理を行う
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub myInit()
            ' The message box takes its title from the parameter info, so m_ParameterInfo must be
            ' set before this runs.
            myMessageBox = New Library.CMessageBox(m_ParameterInfo.MessageBoxTitle)
            ' コントロールの初期化
            myControl = New GUI.MdiChild.AdminSetting.Common.CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, _
                                                           lstSetting, m_ParameterInfo, -1)
            'サイズはフォームデザイナから指定する
            Library.CFormUtility.SetControlStyle(Me, ToolTip1)

            ' The title panel is set up before txtTitle copies lblName.Text at the end of this
            ' method, so the copy picks up whatever text InitPanel leaves there.
            GUI.UserComponent.CTitle.InitPanel(lblName, lblTitle_Acs, lblDetail)

            myControl.InitControl(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminPrintServiceSettingType, m_ParameterInfo, Nothing)

            'UserControlの初期化
            AllInitialize()
            ' ステータスの初期化
            myControl.InitListView(22, False)
            txtTitle.Text = lblName.Text

        End Sub

        ''' <summary>
        ''' 画面初期化
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub InitForm()
            ' Adds one list row per setting between BeginUpdateListView and EndUpdateListView,
            ' passing myTypeList each time; the order of these calls is the row order that later
            ' indexes myTypeList.
            With myControl
                .BeginUpdateListView()

                .CreateViewSubItem("ColumnName_PrintServiceEnable", _
                                   Common.CConst.TypeAdminSetting.ctlPrintServiceEnable, _
                                   myTypeList)
                .CreateViewSubItem("ColumnName_PrintServicePrinterName", _
                                   Common.CConst.TypeAdminSetting.ctlPrintServicePrinterName, _
                                   myTypeList)
                .CreateViewSubItem("ColumnName_PrintServicePlaceName", _
                                   Common.CConst.TypeAdminSetting.ctlPrintServicePlaceName, _
                                   myTypeList)
                .CreateViewSubItem("ColumnName_PrintServicePrinterInfo", _
                                   Common.CConst.TypeAdminSetting.ctlPrintServicePrinterInfo, _
                                   myTypeList)


                .EndUpdateListView()
            End With
        End Sub

        ''' <summary>
        ''' OJBからUIへの反映
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub ObjectToGUI()
            ' Loads each control from the stored print service values before the handlers exist,
            ' so these SetData calls do not reach DataChengedProcess.
            With m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebService.PrintService
                ctlPrintServiceEnable.SetData(.IsEnable)
                ctlPrintServicePrinterName.SetData(.PrinterName)
                ctlPrintServicePlaceName.SetData(.PlaceName)
                ctlPrintServicePrinterInfo.SetData(.PrinterInfo)
            End With

            'ステータスをセット
            InitForm()


            ' The three dependent fields follow the checkbox as it stands after loading, so a
            ' stored disabled service opens with them greyed out.
            SetControlEnable(ctlPrintServiceEnable.chkData_Acs.Checked)

            'イベントハンドラ実行
            myControl.ReviewSubItem(-1)

            ' Handlers are attached last and ObjectToGUI is called only from Load, so each
            ' DataChanged handler is attached once and only user edits after loading run the
            ' change processing.
            AddHandlerProcess()
        End Sub
        ''' <summary>
        ''' UIからオブジェクトへの反映
        ''' </summary>
        ''' <param name="objDeviceAdminSetting">設定オブジェクト</param>
        ''' <remarks></remarks>
        Public Sub GUIToObject(ByRef objDeviceAdminSetting As DataObjectV511s.Device.CDeviceAdminSetting)

            ' Reads each control back into the same PrintService object that ObjectToGUI loaded
            ' from, in the same field order.
            With m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebService.PrintService

                ctlPrintServiceEnable.GetData(.IsEnable)
                ctlPrintServicePrinterName.GetData(.PrinterName)
                ctlPrintServicePlaceName.GetData(.PlaceName)
                ctlPrintServicePrinterInfo.GetData(.PrinterInfo)

            End With

        End Sub
#End Region

#Region "Eventhandler"
        ''' <summary>
        ''' リスト選択時のイベント
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, _
                                                    ByVal e As System.EventArgs) _
                                                    Handles lstSetting.SelectedIndexChanged

            ' SelectedIndexChanged also fires when the selection is cleared; with no selected
            ' index there is no row to map, so nothing is hidden or shown.
            If Me.lstSetting.SelectedIndices.Count > 0 Then
                AllOff()
                ' Hiding every panel first keeps a panel from an earlier selection from staying
                ' visible next to the newly chosen one.
                myControl.VisibleTargetPanel(myTypeList(Me.lstSetting.SelectedIndices(0)))
            End If

        End Sub
        ''' <summary>
        ''' コントロール使用可否設定
        ''' </summary>
        ''' <param name="blnEnable">使用可ならtrue</param>
        ''' <remarks></remarks>
        Private Sub SetControlEnable(ByVal blnEnable As Boolean)
            ' Only the three dependent fields change state; the enable checkbox itself stays
            ' usable so the service can be switched back on.
            ctlPrintServicePrinterName.Enabled = blnEnable
            ctlPrintServicePlaceName.Enabled = blnEnable
            ctlPrintServicePrinterInfo.Enabled = blnEnable
        End Sub

        ''' <summary>
        ''' 全パネル表示OFF
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub AllOff()

            ctlPrintServiceEnable.Visible = False
            ctlPrintServicePrinterName.Visible = False
            ctlPrintServicePlaceName.Visible = False
            ctlPrintServicePrinterInfo.Visible = False

        End Sub

        ''' <summary>
        ''' 全要素初期化
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub AllInitialize()
            ' All four panels fill the same area and overlap, so their Visible flags, set through
            ' AllOff and the helper, decide which one is seen.
            ctlPrintServiceEnable.Dock = DockStyle.Fill
            ctlPrintServicePrinterName.Dock = DockStyle.Fill
            ctlPrintServicePlaceName.Dock = DockStyle.Fill
            ctlPrintServicePrinterInfo.Dock = DockStyle.Fill
        End Sub

        ''' <summary>
        ''' イベントハンドラの登録
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub AddHandlerProcess()

            ' Webサービスプリントを使用するチェックボックス
            AddHandler ctlPrintServiceEnable.DataChanged, AddressOf ctlPrintServiceEnable_DataChanged
            ' プリンタ名テキストボックス
            AddHandler ctlPrintServicePrinterName.DataChanged, AddressOf ctlPrintServicePrinterName_DataChanged
            ' プリンタ設置場所
            AddHandler ctlPrintServicePlaceName.DataChanged, AddressOf ctlPrintServicePlaceName_DataChanged
            ' プリンタ情報
            AddHandler ctlPrintServicePrinterInfo.DataChanged, AddressOf ctlPrintServicePrinterInfo_DataChanged
        End Sub

        ''' <summary>
        ''' Webサービスプリントを使用するチェックボックスのデータチェンジ処理
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub ctlPrintServiceEnable_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' コントロール使用可否設定
            SetControlEnable(ctlPrintServiceEnable.chkData_Acs.Checked)
            ' The enabled state is refreshed before the shared change processing runs, so that
            ' processing sees the dependent fields already switched.
            myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlPrintServiceEnable, m_ParameterInfo, m_DeviceInfo)
        End Sub

        ''' <summary>
        '''  プリンタ名テキストボックスのデータチェンジ処理
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub ctlPrintServicePrinterName_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' Each text handler only reports its own setting type to the helper, with the same
            ' parameter and device info the other handlers pass.
            myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlPrintServicePrinterName, m_ParameterInfo, m_DeviceInfo)
        End Sub

        ''' <summary>
        ''' プリンタ設置場所のデータチェンジ処理
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub ctlPrintServicePlaceName_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlPrintServicePlaceName, m_ParameterInfo, m_DeviceInfo)
        End Sub

        ''' <summary>
        ''' プリンタ情報のデータチェンジ処理
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub ctlPrintServicePrinterInfo_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlPrintServicePrinterInfo, m_ParameterInfo, m_DeviceInfo)
        End Sub
#End Region

#Region "IMFPSetting メンバ"
        ''' <summary>
        ''' 設定変更の反映
        ''' </summary>
        ''' <returns>変更フラグ</returns>
        ''' <remarks></remarks>
        Public Function ReviewSubItem() As DataObjectV511s.Device.Common.CEnumDefine.EEditFlag
            ' Returns the edit flag that the helper works out, using the same -1 argument that
            ' ObjectToGUI passes.
            Return myControl.ReviewSubItem(-1)
        End Function
#End Region


        ''' <summary>
        ''' ロードイベント
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub MfpPrintServiceSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
            ' Loading the values at form Load rather than in the constructor keeps handler
            ' attachment and the first review after the designer controls and the list view are
            ' ready.
            ObjectToGUI()
        End Sub
    End Class
End Namespace
