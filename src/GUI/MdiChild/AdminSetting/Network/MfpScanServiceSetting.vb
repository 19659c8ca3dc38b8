' Shows and edits a device's web-service scan settings as a list of five setting rows, each paired
' with its own panel. On Load, ObjectToGUI copies the ScanService values into the five panels,
' builds the list rows, sets which panels are enabled, reviews edit flags and only then attaches
' the DataChanged handlers. Because of that order, the initial SetData calls reach no handler in
' this class. Selecting a row hides every panel and shows the one whose type sits at the same
' index in myTypeList. GUIToObject copies the panel values back into the same ScanService object
' that ObjectToGUI read.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl

Namespace GUI.MdiChild.AdminSetting.Network
    Partial Public Class MfpScanServiceSetting
        Inherits AbstractMfpView

#Region "フィールド定義"
        Private myMessageBox As CMessageBox
        Private myControl As CControl
        ''' <summary>
        ''' Setting types in list-row order; the selection handler reads entry i as the type of row
        ''' i, so its order must follow the CreateViewSubItem calls in InitForm.
        ''' </summary>
        Private myTypeList() As CConst.TypeAdminSetting
#End Region

#Region "メソッド定義"

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub New(
            ByVal _DeviceManagementInfo As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo,
            ByVal _DeviceInfo As DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice,
            ByVal _ParameterInfo As CParameterInfo)
            ' Must run before myInit, which reads the inherited m_ParameterInfo and m_DeviceInfo.
            MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)    'コンストラクタ呼び出し

            'この呼び出しはデザイナーで必要です。
            InitializeComponent()

            'InitializeComponent() 呼び出しの後で初期化を追加します。
            Call myInit()
        End Sub          'NEW

        ''' <summary>
        ''' コントロールの初期化
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub myInit()
            Me.myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)
            ' The helper is bound to this form, the list view and the admin setting taken from
            ' DeviceDataB02. ObjectToGUI and GUIToObject work on DeviceData instead.
            Me.myControl = New CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, Me.lstSetting, m_ParameterInfo, -1)
            CFormUtility.SetControlStyle(Me, Me.ToolTip1)

            UserComponent.CTitle.InitPanel(Me.lblName, Me.lblTitle_Acs, Me.lblDetail)

            ' Prepares the helper for the scan-service node type before any list rows exist.
            Call myControl.InitControl(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminScanServiceSettingType, m_ParameterInfo, Nothing)

            'コントロール初期化
            Call AllInitialize()
            Me.myControl.InitListView(22, False)

            ' Runs after CTitle.InitPanel has handled lblName, and takes its text from lblName.
            Me.txtTitle.Text = Me.lblName.Text
        End Sub       'myInit

        ''' <summary>
        ''' フォームの初期化
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub InitForm()
            With myControl

                ' The five rows are added between Begin and End update calls so the list redraws
                ' once. Row 0 is the enable switch and row 4 is the timeout.
                Call .BeginUpdateListView()

                .CreateViewSubItem("ColumnName_ScanServiceEnable", CConst.TypeAdminSetting.ctlScanServiceEnable, myTypeList)
                .CreateViewSubItem("ColumnName_ScanServiceScannerName", CConst.TypeAdminSetting.ctlScanServiceScannerName, myTypeList)
                .CreateViewSubItem("ColumnName_ScanServicePlaceName", CConst.TypeAdminSetting.ctlScanServicePlaceName, myTypeList)
                .CreateViewSubItem("ColumnName_ScanServiceScannerInfo", CConst.TypeAdminSetting.ctlScanServiceScannerInfo, myTypeList)
                .CreateViewSubItem("ColumnName_ScanServiceTimeOut", CConst.TypeAdminSetting.ctlScanServiceTimeOut, myTypeList)

                Call .EndUpdateListView()

            End With
        End Sub       'InitForm


        ''' <summary>
        ''' データオブジェクト->View変換処理を行う
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub ObjectToGUI()
            'コントロール初期化
            With Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebService.ScanService

                ' Each panel is filled from its ScanService member in the same order that
                ' GUIToObject later reads them back.
                ctlScanServiceEnable.SetData(.IsEnable)                 'Webサービススキャンを使用する
                ctlScanServiceScannerName.SetData(.ScannerName)         'スキャナー名 
                ctlScanServicePlaceName.SetData(.PlaceName)             'スキャナ設置場所
                ctlScanServiceScannerInfo.SetData(.ScannerInfo)         'スキャナ情報
                ctlScanServiceTimeOut.SetData(.TimeOut)                 'タイムアウト(秒)

            End With


            '一覧初期化表示
            InitForm()

            'コントロール有効・無効設定
            Call SetControlEnable(Me.ctlScanServiceEnable.chkData_Acs.Checked)

            'サブ項目編集有無の確認
            Call myControl.ReviewSubItem(-1)

            'ハンドラー
            Call AddHandlerProcess()
        End Sub        'ObjectToGUI

        ''' <summary>
        ''' View->データオブジェクト変換処理を行う
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub GUIToObject(ByRef objDeviceAdminSetting As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceAdminSetting)
            With Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebService.ScanService

                ' Each GetData is passed the matching ScanService member, mirroring the SetData
                ' calls in ObjectToGUI one for one.
                Me.ctlScanServiceEnable.GetData(.IsEnable)                  'Webサービススキャンを使用する
                Me.ctlScanServiceScannerName.GetData(.ScannerName)          'スキャナー名 
                Me.ctlScanServicePlaceName.GetData(.PlaceName)              'スキャナ設置場所
                Me.ctlScanServiceScannerInfo.GetData(.ScannerInfo)          'スキャナ情報
                Me.ctlScanServiceTimeOut.GetData(.TimeOut)                  'タイムアウト(秒)

            End With

        End Sub        'GUIToObject

        Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSetting.SelectedIndexChanged
            ' Nothing changes when no row is selected. This happens when a selection is cleared,
            ' and WinForms also raises the event for that.
            If lstSetting.SelectedIndices.Count > 0 Then

                'まず全てOffにする
                Call AllOff()
                ' Hiding every panel first leaves exactly the selected row's panel visible. For
                ' example, selecting row 2 shows the place-name panel.
                Call myControl.VisibleTargetPanel(myTypeList(lstSetting.SelectedIndices(0)))       'パネルの表示・録示化させる
            End If
        End Sub

        ''' <summary>
        ''' コントロールの有効・無効設定処理
        ''' </summary>
        ''' <param name="blnEnable">True:有効/False:無効</param>
        ''' <remarks></remarks>
        Private Sub SetControlEnable(ByVal blnEnable As Boolean)
            ' The enable panel itself is left enabled, so the user can switch the service back on
            ' after turning it off.
            Me.ctlScanServiceScannerName.Enabled = blnEnable
            Me.ctlScanServicePlaceName.Enabled = blnEnable
            Me.ctlScanServiceScannerInfo.Enabled = blnEnable
            Me.ctlScanServiceTimeOut.Enabled = blnEnable
        End Sub

        ''' <summary>
        ''' すべてのパネルを非表示にする処理
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub AllOff()
            ' The enable panel is hidden too, because the list selection decides which panel is
            ' visible.
            ctlScanServiceEnable.Visible = False
            ctlScanServiceScannerName.Visible = False
            ctlScanServicePlaceName.Visible = False
            ctlScanServiceScannerInfo.Visible = False
            ctlScanServiceTimeOut.Visible = False
        End Sub

        ''' <summary>
        ''' 設定パネルをすべてFillにする処理
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub AllInitialize()
            ' All panels fill the same area and are told apart only by Visible, which AllOff and
            ' VisibleTargetPanel control.
            ctlScanServiceEnable.Dock = DockStyle.Fill
            ctlScanServiceScannerName.Dock = DockStyle.Fill
            ctlScanServicePlaceName.Dock = DockStyle.Fill
            ctlScanServiceScannerInfo.Dock = DockStyle.Fill
            ctlScanServiceTimeOut.Dock = DockStyle.Fill
        End Sub

        ''' <summary>
        ''' ハンドラープロセス追加処理
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub AddHandlerProcess()
            ' Handlers are added here rather than with Handles, so they are active only after
            ' ObjectToGUI has loaded the data.
            AddHandler Me.ctlScanServiceEnable.DataChanged, AddressOf ctlScanServiceEnable_DataChanged
            AddHandler Me.ctlScanServiceScannerName.DataChanged, AddressOf ctlScanServiceScannerName_DataChanged
            AddHandler Me.ctlScanServicePlaceName.DataChanged, AddressOf ctlScanServicePlaceName_DataChanged
            AddHandler Me.ctlScanServiceScannerInfo.DataChanged, AddressOf ctlScanServiceScannerInfo_DataChanged
            AddHandler Me.ctlScanServiceTimeOut.DataChanged, AddressOf ctlScanServiceTimeOut_DataChanged
        End Sub

        ''' <summary>
        ''' データが変更された時の処理
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub ctlScanServiceEnable_DataChanged(ByVal sender As Object, ByVal e As EventArgs)

            'コントロール有効・無効設定
            Call SetControlEnable(Me.ctlScanServiceEnable.chkData_Acs.Checked)

            'データ変更時の処理を行う
            Call myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlScanServiceEnable, m_ParameterInfo, m_DeviceInfo)

        End Sub


        ''' <summary>
        ''' Unlike the enable handler, this handler and the three after it leave the other panels'
        ''' enabled state alone and only report their own setting type.
        ''' </summary>
        Private Sub ctlScanServiceScannerName_DataChanged(ByVal sender As Object, ByVal e As EventArgs)

            'データ変更時の処理を行う
            Call myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlScanServiceScannerName, m_ParameterInfo, m_DeviceInfo)

        End Sub


        ''' <summary>
        ''' Reports a place-name edit to the helper together with the current parameter and device
        ''' info.
        ''' </summary>
        Private Sub ctlScanServicePlaceName_DataChanged(ByVal sender As Object, ByVal e As EventArgs)

            'データ変更時の処理を行う
            Call myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlScanServicePlaceName, m_ParameterInfo, m_DeviceInfo)

        End Sub
        ''' <summary>
        ''' Reports a scanner-info edit to the helper.
        ''' </summary>
        Private Sub ctlScanServiceScannerInfo_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
            'データ変更時の処理を行う
            myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlScanServiceScannerInfo, m_ParameterInfo, m_DeviceInfo)
        End Sub
        ''' <summary>
        ''' Reports a timeout edit to the helper.
        ''' </summary>
        Private Sub ctlScanServiceTimeOut_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
            'データ変更時の処理を行う
            myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlScanServiceTimeOut, m_ParameterInfo, m_DeviceInfo)
        End Sub

        ''' <summary>
        ''' サブ項目編集有無の確認
        ''' </summary>
        ''' <returns>編集フラグ</returns>
        ''' <remarks></remarks>
        Public Function ReviewSubItem() As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag
            ' Public entry for callers outside the form. It passes the same -1 argument that
            ' ObjectToGUI uses after loading.
            Return myControl.ReviewSubItem(-1)
        End Function


#End Region

#Region "フォームイベント"
        ''' <summary>
        ''' フォームがロードされる時の処理
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub MfpScanServiceSetting_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
            'View変換処理
            Call ObjectToGUI()
        End Sub

#End Region

    End Class
End Namespace
