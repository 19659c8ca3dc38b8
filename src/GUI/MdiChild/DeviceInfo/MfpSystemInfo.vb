' Shows a device's installed options and firmware versions in two list views whose columns come
' from parameter info at construction. Load fills the lists, and Refrash clears both before
' filling them again. updateDisplay adds one hard disk row to the options list, marked installed
' or not installed.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility

Namespace GUI.MdiChild.DeviceInfo
Public Class MfpSystemInfo : Inherits AbstractMfpView

    Public Sub New(ByVal _DeviceManagementInfo As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                   ByVal _DeviceInfo As DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice, _
                   ByVal _ParameterInfo As CParameterInfo)

        ' The arguments go to the base class, and updateDisplay later reads the device data
        ' through m_DeviceInfo.
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        ' The call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add initialization code here.
        myInit()

    End Sub

    ''' <summary>
    ''' This runs after InitializeComponent so that the list controls exist before they are styled
    ''' and given columns.
    ''' </summary>
    Private Sub myInit()
        ' Set Control Style.
        CFormUtility.SetControlStyle(Me, ToolTip1)
        CFormUtility.SetListViewStyle(Me.lstDeviceOption)
        CFormUtility.SetListViewStyle(Me.lstFirmwareVersion)

        ' リストの列の再作成
        CDeviceSystemInfo.ResetListColumns(m_ParameterInfo.DeviceOptionInfoColumn, Me.lstDeviceOption)
        CDeviceSystemInfo.ResetListColumns(m_ParameterInfo.DeviceFWVersionInfoColumn, Me.lstFirmwareVersion)

    End Sub

    Private Sub MfpSystemInfo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' データ更新処理
        updateDisplay()
    End Sub

    ''' <summary>
    ''' Rows are only appended here, so Refrash empties the lists before calling this.
    ''' </summary>
    Private Sub updateDisplay()

        'オプション情報の表示
        With m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption

            With lstDeviceOption.Items.Add(CResource.GetResource("Message_DeviceOption_HDD"))

                ' Installed is a string compared in upper case with Boolean.TrueString. "true",
                ' "True" and "TRUE" count as installed, and any other text counts as not
                ' installed. A Nothing value would make ToUpper throw.
                If m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.Installed.ToUpper.Equals(Boolean.TrueString.ToUpper) Then
                    .SubItems.Add(CResource.GetResource("Message_DeviceOption_Installed"))
                Else
                    .SubItems.Add(CResource.GetResource("Message_DeviceOption_NotInstalled"))
                End If

            End With

        End With

    End Sub

    ''' <summary>
    ''' リストの再更新を行います
    ''' </summary>
    Public Sub Refrash()

        'リストの全削除
        Me.lstDeviceOption.Items.Clear()
        Me.lstFirmwareVersion.Items.Clear()

        '再表示処理
        updateDisplay()

    End Sub

End Class
End Namespace
