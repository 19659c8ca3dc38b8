' Shows a device's input trays and output finishing options in two list views, each row pairing a
' label with a status or type text taken from CResource. The constructor hands the device
' management, device and parameter objects to the base view, builds the designer controls and then
' calls myInit to style both lists and set their columns. On Load, updateDisplay reads the
' device's LoadingOption and appends one row per input tray plus twelve fixed output-function
' rows. Refrash clears the rows of both lists before rebuilding them, because updateDisplay only
' appends.
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility

Namespace GUI.MdiChild.DeviceInfo
Partial Public Class MfpSystemInOutDevInfo
    Inherits AbstractMfpView

#Region " Windows フォーム デザイナで生成されたコード "

    ''' <summary>
    ''' The three objects are handed to the base view. The rest of the class reads m_DeviceInfo and
    ''' m_ParameterInfo, so those fields are expected to come from these arguments.
    ''' </summary>
    Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice, ByVal _ParameterInfo As CParameterInfo)
        ' InitializeComponent must run before myInit, since myInit styles lstDeviceOption and
        ' lstOutputFunction and sets their columns; calling it earlier would touch controls that
        ' do not exist yet.
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        '初期化を InitializeComponent() 呼び出しの後で追加します。
        myInit()
    End Sub

#End Region

    '初期化
    Private Sub myInit()
        '全てのコントロールに共通の設定を行う。
        CFormUtility.SetControlStyle(Me, ToolTip1)
        ' Both lists get the same style call with two Nothing arguments and False, so they look
        ' and behave alike.
        CFormUtility.SetListViewStyle(lstDeviceOption, Nothing, Nothing, False)
        CFormUtility.SetListViewStyle(lstOutputFunction, Nothing, Nothing, False)

        'リストヘッダー項目設定
        CDeviceSystemInfo.ResetListColumns(m_ParameterInfo.DeviceOptionInfoColumn, lstDeviceOption)
        ' The output list takes its headers from DeviceFWVersionInfoColumn. Only the columns are
        ' set here; rows are added later by updateDisplay.
        CDeviceSystemInfo.ResetListColumns(m_ParameterInfo.DeviceFWVersionInfoColumn, lstOutputFunction)
    End Sub

    ''' <summary>
    ''' The first fill happens on Load, after myInit has already set the columns.
    ''' </summary>
    Private Sub MfpSystemInOutDevInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        updateDisplay()
    End Sub

    '画面反映処理
    Private Sub updateDisplay()
        Dim LoadingOption As CLoadingOption
        Dim SupportFunction As CSupportFunction

        ' SupportFunction is read from the same DeviceDetailInfo as LoadingOption, but only
        ' LoadingOption feeds the rows below.
        SupportFunction = m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SupportFunction
        LoadingOption = m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption

        ''''''[給紙口情報]START''''''
        Dim item As ListViewItem
        Dim installedValue As String

        ' These two texts are fetched once and reused for every tray fallback and every output
        ' row.
        installedValue = CResource.GetResource("Message_DeviceOption_Installed", "", "")
        Dim noninstalledValue As String = CResource.GetResource("Message_DeviceOption_NotInstalled", "", "")

        ' Each entry in TrayList adds one row, in list order; an empty list adds no tray rows at
        ' all.
        For i As Integer = 0 To LoadingOption.InputUnit.TrayList.Count - 1 Step 1
            ' The row label comes from a resource key built from the tray ID; for example, a
            ' TrayID of 3 gives the key "Message_DeviceOption_TrayID_3".
            item = lstDeviceOption.Items.Add(CResource.GetResource("Message_DeviceOption_TrayID_" & LoadingOption.InputUnit.TrayList(i).TrayID, "", ""))
            If LoadingOption.InputUnit.TrayList.Count > i Then
                ' Type is matched exactly and is case-sensitive. For example, "Lct" shows the Lct
                ' text, while "lct" or any unknown type falls through to the Else branch.
                If LoadingOption.InputUnit.TrayList(i).Type = "FixedTray" Then
                    item.SubItems.Add(CResource.GetResource("Message_DeviceOption_Input_FixedTray", "", ""))
                ElseIf LoadingOption.InputUnit.TrayList(i).Type = "MultiManual" Then
                    item.SubItems.Add(CResource.GetResource("Message_DeviceOption_Input_MultiManual", "", ""))
                ElseIf LoadingOption.InputUnit.TrayList(i).Type = "UniversalTray" Then
                    item.SubItems.Add(CResource.GetResource("Message_DeviceOption_Input_UniversalTray", "", ""))
                ElseIf LoadingOption.InputUnit.TrayList(i).Type = "Lct" Then
                    item.SubItems.Add(CResource.GetResource("Message_DeviceOption_Input_Lct", "", ""))
                ElseIf LoadingOption.InputUnit.TrayList(i).Type = "Lcc" Then
                    item.SubItems.Add(CResource.GetResource("Message_DeviceOption_Input_Lcc", "", ""))
                Else
                    ' An unrecognised tray type is still shown, with the generic installed text
                    ' instead of a type name.
                    item.SubItems.Add(installedValue)
                End If
            Else
                item.SubItems.Add(noninstalledValue)
            End If
        Next
        ''''''[給紙口情報]END''''''

        ''''''[排紙口情報]START''''''
        item = lstOutputFunction.Items.Add(CResource.GetResource("Message_DeviceOption_Shift", "", ""))
        ' The flag string and "True" are both upper-cased before comparing, so "true", "True" and
        ' "TRUE" count as installed. Any other value, such as "1" or "", counts as not installed.
        ' A Nothing flag raises an exception here, after the label row has already been added.
        If LoadingOption.OutputUnit.OutputFunction.Shift.ToUpper.Equals(Boolean.TrueString.ToUpper) Then
            item.SubItems.Add(installedValue)
        Else
            item.SubItems.Add(noninstalledValue)
        End If
        '文書編集ユニット
        item = lstOutputFunction.Items.Add(CResource.GetResource("Message_DeviceOption_MailBin", "", ""))
        ' The same upper-case test against "True" repeats for each of the twelve output functions.
        ' Each one adds its label row first and then exactly one status sub-item.
        If LoadingOption.OutputUnit.OutputFunction.MailBin.ToUpper.Equals(Boolean.TrueString.ToUpper) Then
            item.SubItems.Add(installedValue)
        Else
            item.SubItems.Add(noninstalledValue)
        End If
        '出力文書見直しユニット(コーナーステープル)
        item = lstOutputFunction.Items.Add(CResource.GetResource("Message_DeviceOption_CornerStaple", "", ""))
        If LoadingOption.OutputUnit.OutputFunction.CornerStaple.ToUpper.Equals(Boolean.TrueString.ToUpper) Then
            item.SubItems.Add(installedValue)
        Else
            item.SubItems.Add(noninstalledValue)
        End If
        '出力文書見直しユニット(両端ステープル)
        item = lstOutputFunction.Items.Add(CResource.GetResource("Message_DeviceOption_SideStaple", "", ""))
        If LoadingOption.OutputUnit.OutputFunction.SideStaple.ToUpper.Equals(Boolean.TrueString.ToUpper) Then
            item.SubItems.Add(installedValue)
        Else
            item.SubItems.Add(noninstalledValue)
        End If
        '出力文書見直しユニット(中央ステープル)
        item = lstOutputFunction.Items.Add(CResource.GetResource("Message_DeviceOption_CenterStaple", "", ""))
        If LoadingOption.OutputUnit.OutputFunction.CenterStaple.ToUpper.Equals(Boolean.TrueString.ToUpper) Then
            item.SubItems.Add(installedValue)
        Else
            item.SubItems.Add(noninstalledValue)
        End If
        '出力文書見直しユニット(2点パンチ)
        item = lstOutputFunction.Items.Add(CResource.GetResource("Message_DeviceOption_Punch2Point", "", ""))
        If LoadingOption.OutputUnit.OutputFunction.Punch2Point.ToUpper.Equals(Boolean.TrueString.ToUpper) Then
            item.SubItems.Add(installedValue)
        Else
            item.SubItems.Add(noninstalledValue)
        End If
        '出力文書見直しユニット(3点パンチ)
        item = lstOutputFunction.Items.Add(CResource.GetResource("Message_DeviceOption_Punch3Point", "", ""))
        If LoadingOption.OutputUnit.OutputFunction.Punch3Point.ToUpper.Equals(Boolean.TrueString.ToUpper) Then
            item.SubItems.Add(installedValue)
        Else
            item.SubItems.Add(noninstalledValue)
        End If
        '出力文書見直しユニット(4点パンチ)
        item = lstOutputFunction.Items.Add(CResource.GetResource("Message_DeviceOption_Punch4Point", "", ""))
        If LoadingOption.OutputUnit.OutputFunction.Punch4Point.ToUpper.Equals(Boolean.TrueString.ToUpper) Then
            item.SubItems.Add(installedValue)
        Else
            item.SubItems.Add(noninstalledValue)
        End If
        'Zつ折りユニット
        item = lstOutputFunction.Items.Add(CResource.GetResource("Message_DeviceOption_ZFold", "", ""))
        ' Row order in the output list follows the order of these blocks, not any order in the
        ' data.
        If LoadingOption.OutputUnit.OutputFunction.ZFold.ToUpper.Equals(Boolean.TrueString.ToUpper) Then
            item.SubItems.Add(installedValue)
        Else
            item.SubItems.Add(noninstalledValue)
        End If
        '2つ折りユニット
        item = lstOutputFunction.Items.Add(CResource.GetResource("Message_DeviceOption_LetterFold", "", ""))
        If LoadingOption.OutputUnit.OutputFunction.LetterFold.ToUpper.Equals(Boolean.TrueString.ToUpper) Then
            item.SubItems.Add(installedValue)
        Else
            item.SubItems.Add(noninstalledValue)
        End If
        'マガジンフォールディングユニット
        item = lstOutputFunction.Items.Add(CResource.GetResource("Message_DeviceOption_MagazineFolding", "", ""))
        If LoadingOption.OutputUnit.OutputFunction.MagazineFolding.ToUpper.Equals(Boolean.TrueString.ToUpper) Then
            item.SubItems.Add(installedValue)
        Else
            item.SubItems.Add(noninstalledValue)
        End If
        '中綴じユニット
        item = lstOutputFunction.Items.Add(CResource.GetResource("Message_DeviceOption_SaddleStich", "", ""))
        ' This is the last of the twelve fixed output rows; a new output function would need
        ' another label/test block like the ones above.
        If LoadingOption.OutputUnit.OutputFunction.SaddleStich.ToUpper.Equals(Boolean.TrueString.ToUpper) Then
            item.SubItems.Add(installedValue)
        Else
            item.SubItems.Add(noninstalledValue)
        End If
        ''''''[排紙口情報]END''''''
    End Sub

    '再描画
    Public Sub Refrash()
        ' Only the rows are cleared; the columns set by myInit stay. Without these two Clear
        ' calls, updateDisplay would append a second copy of every row.
        lstDeviceOption.Items.Clear()
        lstOutputFunction.Items.Clear()

        ' The lists are refilled from the current m_DeviceInfo, so any change to that data shows
        ' up after this call.
        updateDisplay()
    End Sub

End Class
End Namespace
