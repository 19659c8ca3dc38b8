' Shows one multifunction device in three list views: its registration details, the last access
' time for each configuration function, and printer and scanner status with an icon. The data
' comes from the device-management info, device object and parameter info passed to the base
' class. The constructor styles the lists and sets their columns. Load fills the rows once, and
' Refrash clears all three lists before filling them again, because updateDisplay only appends
' rows.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminInfo.Status.CPrinterStatus
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminInfo.Status.CScannerStatus

Namespace GUI.MdiChild.DeviceInfo
Public Class MfpDeviceInfo : Inherits AbstractMfpView

    Public Sub New(ByVal _DeviceManagementInfo As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                   ByVal _DeviceInfo As DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice, _
                   ByVal _ParameterInfo As CParameterInfo)
        ' VB requires the base constructor call as the first statement. The three arguments go to
        ' the base class, and myInit and updateDisplay later read them through m_ParameterInfo,
        ' m_DeviceManagementInfo and m_DeviceInfo.
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        ' The call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add initialization code here.
        myInit()

    End Sub

    ''' <summary>
    ''' This must run after InitializeComponent, because it restyles designer-created controls and
    ''' rebuilds their columns, and those controls would be Nothing before that call.
    ''' </summary>
    Private Sub myInit()
        ' Set Control Style.
        CFormUtility.SetControlStyle(Me, ToolTip1)
        CFormUtility.SetListViewStyle(Me.lstDeviceBasicInfo)
        CFormUtility.SetListViewStyle(Me.lstLastAccess)
        CFormUtility.SetListViewStyle(Me.lstDeviceStatus)

        'リストの列の再作成
        CDeviceBasicInfo.ResetListColumns(m_ParameterInfo.DeviceBasicInfoColumn, Me.lstDeviceBasicInfo)
        CDeviceBasicInfo.ResetListColumns(m_ParameterInfo.DeviceLastAccessInfoColumn, Me.lstLastAccess)
        ' The column sets come from parameter info, not the designer, so each list's columns
        ' depend on the configured parameters.
        CDeviceBasicInfo.ResetListColumns(m_ParameterInfo.DeviceStatusInfoColumn, Me.lstDeviceStatus)
        'デバイス情報にテキストセット
        Me.grpDeviceStatus.Text = String.Format(CResource.GetResource("Message_DeviceCurrentStatus"), DateTime.Now.ToString)

    End Sub

    Private Sub MfpDeviceInfo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'データ更新処理
        updateDisplay()
    End Sub

    ''' <summary>
    ''' 画面表示処理：基本情報、機能ごとの最終アクセス日時、プリンタ・スキャナのステータスを表示する
    ''' </summary>
    Private Sub updateDisplay()
        '基本情報
        Me.lstDeviceBasicInfo.Items.Add(CResource.GetResource("Message_RegistName")).SubItems.Add(m_DeviceManagementInfo.RegisterName)
        ' Each row puts a localized label in the first column and the value in a sub-item. Rows
        ' are only appended, so the list must be empty before this runs.
        Me.lstDeviceBasicInfo.Items.Add(CResource.GetResource("Message_GroupName")).SubItems.Add(m_DeviceManagementInfo.GroupName)
        Me.lstDeviceBasicInfo.Items.Add(CResource.GetResource("Message_DeviceAddress")).SubItems.Add(m_DeviceManagementInfo.HostAddress)
        Me.lstDeviceBasicInfo.Items.Add(CResource.GetResource("Message_ModelName")).SubItems.Add(m_DeviceInfo.ModelName)

        '最終アクセス日時
        With m_DeviceManagementInfo.LoadConfigList
            ' ItemByFunction picks the load config for each function, and SetAccessTime then adds
            ' one sub-item to the new row, either a no-access message or the date.
            SetAccessTime(Me.lstLastAccess.Items.Add(CResource.GetResource("Message_LastAccess_AdminSetting")), .ItemByFunction(v2.Plugin.InterfaceDefine.CEnumDefine.EFunction.Admin))
            SetAccessTime(Me.lstLastAccess.Items.Add(CResource.GetResource("Message_LastAccess_AuthSetting")), .ItemByFunction(v2.Plugin.InterfaceDefine.CEnumDefine.EFunction.Auth))
            SetAccessTime(Me.lstLastAccess.Items.Add(CResource.GetResource("Message_LastAccess_AddressSetting")), .ItemByFunction(v2.Plugin.InterfaceDefine.CEnumDefine.EFunction.Address))
        End With

        'ステータス
        Dim printerStatus As EDevicePrinterStatus = m_DeviceInfo.AdminDeviceInfo.PrinterStatus
        ' The enum name itself is shown as the status text and is not localized. The icon comes
        ' from the getIconIndex overload that matches the enum type.
        Dim scannerStatus As EDeviceScannerStatus = m_DeviceInfo.AdminDeviceInfo.ScannerStatus
        With Me.lstDeviceStatus.Items.Add(CResource.GetResource("Message_DeviceStatus_Printer"))
            .SubItems.Add(printerStatus.ToString())
            .StateImageIndex = getIconIndex(printerStatus)
        End With
        With Me.lstDeviceStatus.Items.Add(CResource.GetResource("Message_DeviceStatus_Scanner"))
            .SubItems.Add(scannerStatus.ToString())
            .StateImageIndex = getIconIndex(scannerStatus)
        End With
    End Sub

    ''' <summary>
    ''' This always adds exactly one sub-item. IsNoAccess is checked first, so LastAccessDate is
    ''' shown only when an access was recorded. The date is formatted by DateTime.ToString in the
    ''' current culture.
    ''' </summary>
    Private Sub SetAccessTime(ByRef targetItem As ListViewItem, ByVal config As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CLoadConfig)
        If config.IsNoAccess Then
            targetItem.SubItems.Add(CResource.GetResource("Message_NoAccess"))
        Else
            targetItem.SubItems.Add(config.LastAccessDate.ToString)
        End If
    End Sub

    ''' <summary>
    ''' Maps a printer status to the row's state image index. JamIam, PaperProblem and the other jam
    ''' value give Error, Offline gives Warning, and every other listed or unlisted value gives
    ''' Normal. For example, Offline returns EDeviceStatusInfo.Warning, which becomes the row's
    ''' StateImageIndex.
    ''' </summary>
    Private Function getIconIndex(ByVal currentStatus As EDevicePrinterStatus) As Integer

        Select Case currentStatus
            Case EDevicePrinterStatus.Normal : Return EDeviceStatusInfo.Normal
            Case EDevicePrinterStatus.Processing : Return EDeviceStatusInfo.Normal
            Case EDevicePrinterStatus.JamIam : Return EDeviceStatusInfo.Error
            Case EDevicePrinterStatus.PaperProblem : Return EDeviceStatusInfo.Error
            Case EDevicePrinterStatus.ToshibaJam : Return EDeviceStatusInfo.Error
            Case EDevicePrinterStatus.ServiceCall : Return EDeviceStatusInfo.Normal
            Case EDevicePrinterStatus.Offline : Return EDeviceStatusInfo.Warning
            Case EDevicePrinterStatus.Unknown : Return EDeviceStatusInfo.Normal
            Case Else : Return EDeviceStatusInfo.Normal
        End Select

    End Function

    ''' <summary>
    ''' Same table for scanner status. It is a separate overload because the scanner enum is a
    ''' distinct type, so a change to one table needs the same change in the other.
    ''' </summary>
    Private Function getIconIndex(ByVal currentStatus As EDeviceScannerStatus) As Integer

        Select Case currentStatus
            Case EDeviceScannerStatus.Normal : Return EDeviceStatusInfo.Normal
            Case EDeviceScannerStatus.Processing : Return EDeviceStatusInfo.Normal
            Case EDeviceScannerStatus.JamIam : Return EDeviceStatusInfo.Error
            Case EDeviceScannerStatus.PaperProblem : Return EDeviceStatusInfo.Error
            Case EDeviceScannerStatus.ToshibaJam : Return EDeviceStatusInfo.Error
            Case EDeviceScannerStatus.ServiceCall : Return EDeviceStatusInfo.Normal
            Case EDeviceScannerStatus.Offline : Return EDeviceStatusInfo.Warning
            Case EDeviceScannerStatus.Unknown : Return EDeviceStatusInfo.Normal
            Case Else : Return EDeviceStatusInfo.Normal
        End Select

    End Function

    ''' <summary>
    ''' リストの再更新を行います
    ''' </summary>
    Public Sub Refrash()

        'リストの全削除
        Me.lstDeviceBasicInfo.Items.Clear()
        ' Without these clears, each refresh would append a second copy of every row, because
        ' updateDisplay never removes existing items.
        Me.lstLastAccess.Items.Clear()
        Me.lstDeviceStatus.Items.Clear()

        '再表示処理
        updateDisplay()

    End Sub

End Class
End Namespace
