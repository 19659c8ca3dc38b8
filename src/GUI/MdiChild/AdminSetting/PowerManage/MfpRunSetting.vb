Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common

Namespace GUI.MdiChild.AdminSetting.PowerManage
''' <summary>
''' Operating-day page: one row a day of the working-day setting, checked when the device runs
''' that day. A check is written through CControl, which calls GUIToObject by way of CRunSetting.
''' </summary>
Public Class MfpRunSetting
    Inherits AbstractMfpView

    Private myControl As CControl
    ''' <summary>
    ''' Set while the rows are filled, so the ItemChecked events raised by the fill mark nothing as edited.
    ''' </summary>
    Private myIsLoading As Boolean

    ''' <summary>
    ''' イニシャライズ処理
    ''' </summary>
    Public Sub New(ByVal _DeviceManagementInfo As Global.DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
        ByVal _DeviceInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice, _
        ByVal _ParameterInfo As CParameterInfo)
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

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
        UserComponent.CTitle.InitPanel(Me.lblName, Me.lblTitle_Acs, Nothing)

        Me.myControl.InitControl(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminOperatingDaySettingType, m_ParameterInfo, Nothing)

        ' 稼働日・曜日の列を設定する
        Utility.CRunSetting.ResetListColumns(m_ParameterInfo.RunSettingColumn, Me.lstSetting)
    End Sub

    ''' <summary>
    ''' 稼働日の一覧を表示する
    ''' </summary>
    Private Sub DispListView()
        myIsLoading = True
        Me.lstSetting.BeginUpdate()
        Me.lstSetting.Items.Clear()
        With m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.WorkingDaySetting
            For Each objWorkingDay In .WorkingDaySettingList
                ' The weekday name comes from the year and month of the setting and the day of the row.
                Dim strDate As String = .Year & "/" & .Month & "/" & objWorkingDay.Day
                With Me.lstSetting.Items.Add(GetRunStatus(objWorkingDay.IsEnable))
                    .SubItems.Add(objWorkingDay.Day)
                    .SubItems.Add(m_ParameterInfo.GetWeekDayNameByDate(strDate))
                    .Checked = objWorkingDay.IsEnable
                End With
            Next
        End With
        Me.lstSetting.EndUpdate()
        myIsLoading = False
    End Sub

    ''' <summary>
    ''' 稼働状態の表示文字列を返す
    ''' </summary>
    Private Function GetRunStatus(ByVal blnEnable As Boolean) As String
        If blnEnable Then
            Return m_ParameterInfo.OnMessage
        End If
        Return m_ParameterInfo.OffMessage
    End Function

    ''' <summary>
    ''' GUIの情報を機器情報に変換して返す
    ''' </summary>
    Public Sub GUIToObject(ByRef objDeviceAdminSetting As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceAdminSetting)
        ' Rows are in the order of WorkingDaySettingList, as DispListView filled them.
        With objDeviceAdminSetting.PermanentSetting.WorkingDaySetting
            For i As Integer = 0 To Me.lstSetting.Items.Count - 1
                .WorkingDaySettingList(i).IsEnable = Me.lstSetting.Items(i).Checked
            Next
        End With
    End Sub

    ''' <summary>
    ''' チェックが変わった稼働日を機器情報に設定する
    ''' </summary>
    Private Sub lstSetting_ItemChecked(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckedEventArgs) _
        Handles lstSetting.ItemChecked

        If myIsLoading Then Return
        e.Item.Text = GetRunStatus(e.Item.Checked)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlWorkingDaySettingEnable, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' The device values are loaded when the control is loaded.
    ''' </summary>
    Private Sub MfpRunSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles MyBase.Load

        Me.DispListView()
    End Sub

    ''' <summary>
    ''' 編集状態を返す。エラーがあればNG、読込時と違えばModify
    ''' </summary>
    Public Function ReviewSubItem() As CEnumDefine.EEditFlag
        If m_ParameterInfo.AdminErrorList.GetEditFlag(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminOperatingDaySettingType) = CEnumDefine.EEditFlag.eReadOnly Then
            Return CEnumDefine.EEditFlag.NG
        End If
        If Not m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.WorkingDaySetting.Equals(m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.WorkingDaySetting) Then
            Return CEnumDefine.EEditFlag.Modify
        End If
        Return CEnumDefine.EEditFlag.Original
    End Function

End Class
End Namespace
