' Shows and edits a device's NTP time-correction settings as a list of five rows, each backed by
' its own setting control docked into one shared area. The constructor prepares a CControl helper
' over the list and the device's admin settings. On Load, ObjectToGUI copies the stored NTP values
' into the controls, builds the rows, sets enable states and refreshes the change display, and
' only then attaches the DataChanged handlers. Selecting a row hides every control and lets
' CControl show the one for that row, and each edit is reported to CControl under its setting
' type. GUIToObject copies the control values back into a caller's admin settings.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library.CFormUtility

Namespace GUI.MdiChild.AdminSetting.Network
Public Class MfpTimeCompensationSetting

#Region "Constructor"

	Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo,
				   ByVal _DeviceInfo As CDevice,
				   ByVal _ParameterInfo As CParameterInfo)
		' The base constructor must run first because myInit reads m_ParameterInfo and
		' m_DeviceInfo, and InitializeComponent must create the setting controls before myInit
		' touches them.
		MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
		InitializeComponent()
		myInit()
	End Sub

#End Region

#Region "Member"

	Private myMessageBox As Library.CMessageBox
	Private myControl As CControl
	''' <summary>
	''' Setting types in list-row order. The selection handler indexes it by the selected row, so
	''' its order must line up with the rows InitForm creates.
	''' </summary>
	Private myTypeList As CConst.TypeAdminSetting()

#End Region

#Region "Function"

	Private Sub myInit()
		' メッセージ表示クラスの用意
		myMessageBox = New Library.CMessageBox(Me.m_ParameterInfo.MessageBoxTitle)
		'コントロールクラス
		Me.myControl = New CControl(Me, Me.m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, Me.lstSetting, Me.m_ParameterInfo, -1)

		Call SetControlStyle(Me, Me.ToolTip1)

		Call CTitle.InitPanel(Me.lblName, Me.lblTitle_Acs, Me.lblDetail)

		Me.myControl.InitControl(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminTimeCompensationType, Me.m_ParameterInfo, Nothing)

		Call Me.AllInitialize()

		Me.myControl.InitListView(22, False)
	End Sub

	Private Sub InitForm()
		With Me.myControl
			' Rows are created between BeginUpdateListView and EndUpdateListView, and the order of
			' the calls below is the order the selection handler relies on when it reads
			' myTypeList.
			.BeginUpdateListView()

			'listViewへの項目の登録
			''NTP''
			.CreateViewSubItem("ColumnName_NtpEnable", CConst.TypeAdminSetting.ctlNtpEnable, Me.myTypeList)
			''IPv6自動取得''
			.CreateViewSubItem("ColumnName_Ipv6ServerAddressAutoObtain", CConst.TypeAdminSetting.ctlNtpIpv6ServerAddressAutoObtain, Me.myTypeList)
			''サーバーアドレス''
			.CreateViewSubItem("ColumnName_NtpServerAddress", CConst.TypeAdminSetting.ctlNtpServerAddress, Me.myTypeList)
			''ポート番号''
			.CreateViewSubItem("ColumnName_NtpPortNo", CConst.TypeAdminSetting.ctlNtpPortNo, Me.myTypeList)
			''時刻取得間隔''
			.CreateViewSubItem("ColumnName_NtpAutoTimeSetting", CConst.TypeAdminSetting.ctlNtpAutoTimeSetting, Me.myTypeList)

			.EndUpdateListView()
		End With
	End Sub

	Private Sub ObjectToGUI()
		Dim objTmpVal As CNtp = Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ntp

		'GUIに反映
		With objTmpVal
			Me.ctlNtpEnable.SetData(.IsEnable)
			Me.ctlNtpIpv6ServerAddressAutoObtain.SetData(.IsIpv6ServerAddressAutoObtain)
			Me.ctlNtpServerAddress.SetData(.ServerAddress)
			Me.ctlNtpPortNo.SetData(.PortNo)
			' The polling-time control carries two values, the automatic-setting flag and the
			' polling interval, and GUIToObject reads both back the same way.
			Me.ctlNtpAutoTimeSetting.SetData(.IsAutoTimeSetting, .PollingTime)
		End With

		Me.InitForm()

		Call SetControlEnable(Me.ctlNtpEnable.chkData_Acs.Checked)

		'IPv6へのチェック
		If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.IsIpv6Enable = True Then
			'IPv6自動取得
			Me.SetIpv6Enable(True)
		Else
			' With IPv6 off in the TCP/IP general settings, the auto-obtain control is only
			' disabled, not hidden or cleared, so its loaded value is still shown and is still
			' written back by GUIToObject.
			Me.SetIpv6Enable(False)
		End If

		'変更履歴にてUI描写
		Me.myControl.ReviewSubItem(-1)

		'イベント追加
		Call Me.AddHandlerProcess()
	End Sub

	Public Sub GUIToObject(ByRef objDeviceAdminSetting As CDeviceAdminSetting)
		' Writes into the Ntp object inside the caller's settings, and each GetData call is handed
		' one of its properties to fill from the control's current value.
		Dim objTmpVal As CNtp = objDeviceAdminSetting.NetworkSetting.Ntp

		With objTmpVal
			Me.ctlNtpEnable.GetData(.IsEnable)
			Me.ctlNtpIpv6ServerAddressAutoObtain.GetData(.IsIpv6ServerAddressAutoObtain)
			Me.ctlNtpServerAddress.GetData(.ServerAddress)
			Me.ctlNtpPortNo.GetData(.PortNo)
			Me.ctlNtpAutoTimeSetting.GetData(.IsAutoTimeSetting, .PollingTime)
		End With
	End Sub

	''' <summary>
	''' ListViewの選択変更
	''' </summary>
	''' <param name="sender"></param>
	''' <param name="e"></param>
	''' <remarks></remarks>
	Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles lstSetting.SelectedIndexChanged
		' An empty selection does nothing, so the last shown control stays visible until another
		' row is chosen.
		If Me.lstSetting.SelectedIndices.Count > 0 Then
			'まず、すべてのコントロールを隠す
			Call Me.AllOff()

			' AllOff runs first so that at most one setting control is visible. The index of the
			' first selected row picks the setting type from myTypeList, and CControl shows that
			' type's panel.
			Call Me.myControl.VisibleTargetPanel(Me.myTypeList(lstSetting.SelectedIndices.Item(0)))
		End If
	End Sub

	''' <summary>
	''' コントロールのEnableの状態を設定する
	''' </summary>
	''' <remarks></remarks>
	Private Sub SetControlEnable(ByVal blnEnable As Boolean)
	End Sub

	''' <summary>
	''' Ipv6使用可否設定
	''' </summary>
	''' <param name="blnIpv6Enable">使用可否設定</param>
	''' <remarks></remarks>
	Private Sub SetIpv6Enable(ByVal blnIpv6Enable As Boolean)
		' Only the auto-obtain choice depends on IPv6; the server address, port and polling
		' controls keep their state.
		If blnIpv6Enable = True Then
			Me.ctlNtpIpv6ServerAddressAutoObtain.Enabled = True

		Else
			Me.ctlNtpIpv6ServerAddressAutoObtain.Enabled = False

		End If
	End Sub

	''' <summary>
	''' すべてのコントロールを非表示にする
	''' </summary>
	''' <remarks></remarks>
	Private Sub AllOff()
		ctlNtpEnable.Visible = False
		ctlNtpIpv6ServerAddressAutoObtain.Visible = False
		ctlNtpServerAddress.Visible = False
		ctlNtpPortNo.Visible = False
		ctlNtpAutoTimeSetting.Visible = False
	End Sub

	''' <summary>
	''' Every setting control fills the same host area, so they overlap and only their visibility
	''' decides which one appears.
	''' </summary>
	Private Sub AllInitialize()
		ctlNtpEnable.Dock = DockStyle.Fill
		ctlNtpIpv6ServerAddressAutoObtain.Dock = DockStyle.Fill
		ctlNtpServerAddress.Dock = DockStyle.Fill
		ctlNtpPortNo.Dock = DockStyle.Fill
		ctlNtpAutoTimeSetting.Dock = DockStyle.Fill
	End Sub

	''' <summary>
	''' Called last in ObjectToGUI, after the loaded values are set, so filling the controls is
	''' never handled as a user edit. Calling it again would attach each handler a second time.
	''' </summary>
	Private Sub AddHandlerProcess()
		'コントロールの編集処理の組み込み
		''NTP''
		AddHandler ctlNtpEnable.DataChanged, AddressOf ctlNtpEnable_DataChanged
		''IPv6自動取得''
		AddHandler ctlNtpIpv6ServerAddressAutoObtain.DataChanged, AddressOf ctlNtpIpv6ServerAddressAutoObtain_DataChanged
		''サーバーアドレス''
		AddHandler ctlNtpServerAddress.DataChanged, AddressOf ctlNtpServerAddress_DataChanged
		''ポート番号''
		AddHandler ctlNtpPortNo.DataChanged, AddressOf ctlNtpPortNo_DataChanged
		''時刻取得間隔''
		AddHandler ctlNtpAutoTimeSetting.DataChanged, AddressOf ctlNtpAutoTimeSetting_DataChanged
	End Sub

#End Region

#Region "Handler"

	''' <summary>
	''' Load
	''' </summary>
	''' <param name="sender"></param>
	''' <param name="e"></param>
	''' <remarks></remarks>
	Private Sub MfpTimeCompensationSetting_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
		Me.ObjectToGUI()
	End Sub

	''' <summary>
	''' データの変更を検知
	''' </summary>
	''' <param name="sender"></param>
	''' <param name="e"></param>
	''' <remarks></remarks>
	Private Sub ctlNtpEnable_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
		' The NTP switch first re-applies the enable state from its checkbox, then reports the
		' change the same way as the other handlers.
		SetControlEnable(Me.ctlNtpEnable.chkData_Acs.Checked)
		Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlNtpEnable, Me.m_ParameterInfo, Me.m_DeviceInfo)
	End Sub

	Private Sub ctlNtpIpv6ServerAddressAutoObtain_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
		' Each handler passes its own setting type so CControl can tell which row's value changed.
		Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlNtpIpv6ServerAddressAutoObtain, Me.m_ParameterInfo, Me.m_DeviceInfo)
	End Sub

	Private Sub ctlNtpServerAddress_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
		Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlNtpServerAddress, Me.m_ParameterInfo, Me.m_DeviceInfo)
	End Sub

	Private Sub ctlNtpPortNo_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
		Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlNtpPortNo, Me.m_ParameterInfo, Me.m_DeviceInfo)
	End Sub

	Private Sub ctlNtpAutoTimeSetting_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
		Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlNtpAutoTimeSetting, Me.m_ParameterInfo, Me.m_DeviceInfo)
	End Sub

	''' <summary>
	''' 変更履歴にてUI描写
	''' </summary>
	Public Function ReviewSubItem() As CEnumDefine.EEditFlag
		' Returns the edit flag that CControl gives when it refreshes the rows, the same refresh
		' ObjectToGUI runs after loading.
		Return Me.myControl.ReviewSubItem(-1)
	End Function
#End Region

End Class
End Namespace
