' Shows and edits a device's WebDAV administration settings: one user control per setting, plus a
' list view that has one row per setting. The constructor builds helpers and layout. The Load
' event then copies the device's WebDav data object into the controls, builds the rows and
' attaches change handlers. Choosing a row hides every panel and shows only the matching one.
' GUIToObject copies the control values back into the same data object. ReviewSubItem lets callers
' ask the shared CControl helper for the edit state.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst

Namespace GUI.MdiChild.AdminSetting.Network
Public Class MfpWebDavSetting
    Inherits AbstractMfpView

#Region "宣言"

    ''' <summary>
    ''' Message box helper built with the parameter info's title; the code shown here never calls
    ''' it.
    ''' </summary>
    Private myMessageBox As Library.CMessageBox

    ''' <summary>
    ''' Shared helper that owns the list view rows, panel visibility and change processing; every
    ''' list and change operation below goes through it.
    ''' </summary>
    Private myControl As GUI.MdiChild.AdminSetting.Common.CControl

    ''' <summary>
    ''' Setting type for each list row; the selection handler indexes it by row position, so its
    ''' order must match the row order created in InitForm.
    ''' </summary>
    Private myTypeList() As Common.CConst.TypeAdminSetting

#End Region

#Region "メソッド"

#Region "初期処理"

    ''' <summary>
    ''' The base class keeps the three arguments as m_DeviceManagementInfo, m_DeviceInfo and
    ''' m_ParameterInfo, which myInit and later methods read.
    ''' </summary>
    Public Sub New(ByVal _DeviceManagementInfo As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                   ByVal _DeviceInfo As v4.DataObjectV511s.CDevice, _
                   ByVal _ParameterInfo As CParameterInfo)
        MyBase.New(_DeviceManagementInfo, _
                   _DeviceInfo, _
                   _ParameterInfo)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化処理を追加します。
        ' 初期処理
        Call myInit()

    End Sub

    ''' <summary>
    ''' Must run after InitializeComponent because it uses designer-created controls such as
    ''' lstSetting, ToolTip1 and the title labels.
    ''' </summary>
    Private Sub myInit()
        '--------------------------------------------------
        ' 初期処理
        '--------------------------------------------------

        '-----------------------------------------
        ' メンバー変数初期化
        '-----------------------------------------
        myMessageBox = New Library.CMessageBox(m_ParameterInfo.MessageBoxTitle)
        ' The helper is tied to this form, the B02 admin-setting data and lstSetting; the -1
        ' matches the argument later passed to ReviewSubItem.
        myControl = New GUI.MdiChild.AdminSetting.Common.CControl(Me, _
                                                                  m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, _
                                                                  lstSetting, _
                                                                  m_ParameterInfo, _
                                                                  -1)

        '-----------------------------------------
        ' 全コントロール初期化
        ' (左寄せ、下寄せ、上寄せ、ツールチップ →最後)
        '-----------------------------------------
        Call Library.CFormUtility.SetControlStyle(Me, ToolTip1)
        ' The title panel is set up before the window title is copied from lblName below.
        Call GUI.UserComponent.CTitle.InitPanel(lblName, _
                                                lblTitle_Acs, _
                                                lblDetail)

        '-----------------------------------------
        ' オブジェクト初期化
        '-----------------------------------------
        myControl.InitControl(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminWebDavSettingType, m_ParameterInfo, Nothing)

        'ユーザーコントロール初期化処理
        Call AllInitialize()

        '-----------------------------------------
        ' GUI初期化
        '-----------------------------------------
        myControl.InitListView(22, False)

        '-----------------------------------------
        ' ウィンドウタイトル
        '-----------------------------------------
        txtTitle.Text = lblName.Text
    End Sub

#End Region

#Region "GUI上の項目制御"

    ''' <summary>
    ''' Creates the eight rows in a fixed order between Begin and End update calls; that order is
    ''' the row index used by the selection handler.
    ''' </summary>
    Private Sub InitForm()
        '--------------------------------------------------
        ' 表示項目作成
        '--------------------------------------------------

        With myControl
            Call .BeginUpdateListView()

            Call .CreateViewSubItem("ColumnName_WebDavEnable", TypeAdminSetting.ctlWebDavEnable, myTypeList)
            Call .CreateViewSubItem("ColumnName_WebDavHost", TypeAdminSetting.ctlWebDavHost, myTypeList)
            Call .CreateViewSubItem("ColumnName_WebDavPort", TypeAdminSetting.ctlWebDavPort, myTypeList)
            Call .CreateViewSubItem("ColumnName_WebDavUser", TypeAdminSetting.ctlWebDavUser, myTypeList)
            Call .CreateViewSubItem("ColumnName_WebDavTimeout", TypeAdminSetting.ctlWebDavTimeout, myTypeList)
            Call .CreateViewSubItem("ColumnName_WebDavCharSet", TypeAdminSetting.ctlWebDavCharSet, myTypeList)
            Call .CreateViewSubItem("ColumnName_CheckCertificate", TypeAdminSetting.ctlWebDavCheckCertificate, myTypeList)
            Call .CreateViewSubItem("ColumnName_ChunkSend", TypeAdminSetting.ctlWebDavChunkSend, myTypeList)

            Call .EndUpdateListView()
        End With

    End Sub

    ''' <summary>
    ''' ルート項目をコントロールへ反映する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ObjectToGUI()
        ' Every SetData below reads from this one WebDav object, the same object GUIToObject later
        ' writes back to.
        Dim objMfpWebDavSetting As DataObjectV511s.Device.AdminSetting.Network.CWebDavSetting = m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebDav

        With objMfpWebDavSetting

            '----- ウェブダブ(WebDav)設定

            Call ctlWebDavEnable.SetData(.IsEnable)
            Call ctlWebDavHost.SetData(.Proxy.ServerAddress)
            Call ctlWebDavPort.SetData(.Proxy.PortNo)
            ' User name, password-enabled flag and password are passed together because one
            ' control shows all three.
            Call ctlWebDavUser.SetData(.Proxy.UserName, .Proxy.IsPasswordEnable, .Proxy.Password)
            Call ctlWebDavTimeout.SetData(.TimeOut)
            Call ctlWebDavCharSet.SetData(.CertificationCharSet)
            ' The five certificate verification flags go in this order; GetData in GUIToObject
            ' passes them in the same order.
            Call ctlWebDavCheckCertificate.SetData(.VerificationStrength.IsExpirationDate, .VerificationStrength.IsCN, .VerificationStrength.IsKeyDirections, .VerificationStrength.IsChain, .VerificationStrength.IsLapseConfirmation)
            Call ctlWebDavChunkSend.SetData(.IsChunkSendEnable)
        End With

        'オブジェクト→フォーム
        Call InitForm()

        ' Dependent controls and their rows are enabled or greyed according to the loaded enable
        ' checkbox state.
        SetControlEnable(ctlWebDavEnable.chkData_Acs.Checked)
        Call myControl.ReviewSubItem(-1)

        ' Handlers are attached only after all SetData calls, so loading values does not call
        ' DataChengedProcess.
        Call AddHandlerProcess()

        ' The enable checkbox and its row are then locked, so the enable state is shown but cannot
        ' be changed here.
        ctlWebDavEnable.chkData_Acs.Enabled = False
        Call SetEnableListItem(False, ctlWebDavEnable.Name)
    End Sub

    ''' <summary>
    ''' Mirrors ObjectToGUI: each control's GetData is given the same WebDav fields, in the same
    ''' order, that its SetData received.
    ''' </summary>
    Public Sub GUIToObject(ByRef objDeviceAdminSetting As DataObjectV511s.Device.CDeviceAdminSetting)

        With m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebDav

            '----- ウェブダブ(WebDav)設定

            Call ctlWebDavEnable.GetData(.IsEnable)
            Call ctlWebDavHost.GetData(.Proxy.ServerAddress)
            Call ctlWebDavPort.GetData(.Proxy.PortNo)
            Call ctlWebDavUser.GetData(.Proxy.UserName, .Proxy.IsPasswordEnable, .Proxy.Password)
            Call ctlWebDavTimeout.GetData(.TimeOut)
            Call ctlWebDavCharSet.GetData(.CertificationCharSet)
            Call ctlWebDavCheckCertificate.GetData(.VerificationStrength.IsExpirationDate, .VerificationStrength.IsCN, .VerificationStrength.IsKeyDirections, .VerificationStrength.IsChain, .VerificationStrength.IsLapseConfirmation)
            Call ctlWebDavChunkSend.GetData(.IsChunkSendEnable)
        End With
    End Sub

    ''' <summary>
    ''' Only the first selected row is used; when the selection is cleared, the visible panel stays
    ''' as it was.
    ''' </summary>
    Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSetting.SelectedIndexChanged
        '--------------------------------------------------
        ' リスト項目選択 → コントロール表示
        '--------------------------------------------------
        If lstSetting.SelectedIndices.Count > 0 Then
            '全て非表示
            Call AllOff()
            '選択アイテムの表示
            Call myControl.VisibleTargetPanel(myTypeList(lstSetting.SelectedIndices(0)))
        End If
    End Sub

    ''' <summary>
    ''' Covers the seven dependent settings, not the enable control itself. Each control's Enabled
    ''' state and its row colour are changed together.
    ''' </summary>
    Private Sub SetControlEnable(ByVal blnEnable As Boolean)

        '----- ウェブダブ(WebDav)設定
        ctlWebDavHost.Enabled = blnEnable
        Call SetEnableListItem(blnEnable, ctlWebDavHost.Name)
        ctlWebDavPort.Enabled = blnEnable
        Call SetEnableListItem(blnEnable, ctlWebDavPort.Name)

        ctlWebDavUser.Enabled = blnEnable
        Call SetEnableListItem(blnEnable, ctlWebDavUser.Name)
        ctlWebDavTimeout.Enabled = blnEnable
        Call SetEnableListItem(blnEnable, ctlWebDavTimeout.Name)
        ctlWebDavCharSet.Enabled = blnEnable
        Call SetEnableListItem(blnEnable, ctlWebDavCharSet.Name)
        ctlWebDavCheckCertificate.Enabled = blnEnable
        Call SetEnableListItem(blnEnable, ctlWebDavCheckCertificate.Name)

        ctlWebDavChunkSend.Enabled = blnEnable
        Call SetEnableListItem(blnEnable, ctlWebDavChunkSend.Name)
    End Sub

    ''' <summary>
    ''' Finds the row whose Tag text equals the control name and recolours only that first match. A
    ''' name with no matching row leaves the list unchanged. Each row checked before a match must
    ''' have a Tag, since ToString is called on it.
    ''' </summary>
    Private Sub SetEnableListItem(ByVal blnEnabled As Boolean, ByVal strTarget As String)
        '-------------------------------------------------------
        '機能：ListItemの有効、無効変更処理
        '
        '引数：[in]blnEnabled Listの有効、無効設定値

        Dim objItem As ListViewItem

        For Each objItem In lstSetting.Items
            With objItem
                If .Tag.ToString = strTarget Then
                    If blnEnabled = True Then
                        ' Normal text colour marks an enabled row; ControlDark marks a disabled
                        ' one.
                        .ForeColor = System.Drawing.SystemColors.WindowText
                    Else
                        .ForeColor = System.Drawing.SystemColors.ControlDark
                    End If
                    Exit For
                End If
            End With
        Next

    End Sub


    ''' <summary>
    ''' Hides all eight setting panels so that the selection handler can then show exactly one.
    ''' </summary>
    Private Sub AllOff()
        '--------------------------------------------------
        ' コントロール非表示
        '--------------------------------------------------
        '' せってい(WebDav)設定
        ctlWebDavEnable.Visible = False
        ctlWebDavTimeout.Visible = False
        ctlWebDavHost.Visible = False
        ctlWebDavPort.Visible = False
        ctlWebDavUser.Visible = False
        ctlWebDavCharSet.Visible = False
        ctlWebDavCheckCertificate.Visible = False
        ctlWebDavChunkSend.Visible = False
    End Sub

#End Region

#Region "初期処理"

    ''' <summary>
    ''' All panels fill the same area and overlap, so visibility alone decides which panel is seen.
    ''' </summary>
    Private Sub AllInitialize()

        '' せってい(WebDav)設定
        ctlWebDavEnable.Dock = DockStyle.Fill
        ctlWebDavTimeout.Dock = DockStyle.Fill
        ctlWebDavHost.Dock = DockStyle.Fill
        ctlWebDavPort.Dock = DockStyle.Fill
        ctlWebDavUser.Dock = DockStyle.Fill
        ctlWebDavCharSet.Dock = DockStyle.Fill
        ctlWebDavCheckCertificate.Dock = DockStyle.Fill
        ctlWebDavChunkSend.Dock = DockStyle.Fill
    End Sub
#End Region

#Region "イベントプロシージャ処理"

    ''' <summary>
    ''' Each of the eight controls' DataChanged events gets its own handler; each handler passes its
    ''' setting type to the shared helper.
    ''' </summary>
    Private Sub AddHandlerProcess()

        AddHandler ctlWebDavEnable.DataChanged, AddressOf ctlWebDavEnable_DataChanged
        AddHandler ctlWebDavTimeout.DataChanged, AddressOf ctlWebDavTimeout_DataChanged
        AddHandler ctlWebDavHost.DataChanged, AddressOf ctlWebDavHost_DataChanged
        AddHandler ctlWebDavPort.DataChanged, AddressOf ctlWebDavPort_DataChanged
        AddHandler ctlWebDavUser.DataChanged, AddressOf ctlWebDavUser_DataChanged
        AddHandler ctlWebDavCharSet.DataChanged, AddressOf ctlWebDavCharSet_DataChanged
        AddHandler ctlWebDavCheckCertificate.DataChanged, AddressOf ctlWebDavCheckCertificate_DataChanged
        AddHandler ctlWebDavChunkSend.DataChanged, AddressOf ctlWebDavChunkSend_DataChanged

    End Sub

    Private Sub ctlWebDavEnable_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Every handler below follows this pattern and differs only in the TypeAdminSetting value
        ' it passes.
        Call myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlWebDavEnable, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlWebDavTimeout_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        Call myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlWebDavTimeout, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlWebDavHost_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        Call myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlWebDavHost, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlWebDavPort_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        Call myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlWebDavPort, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlWebDavUser_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        Call myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlWebDavUser, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlWebDavCharSet_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        Call myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlWebDavCharSet, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlWebDavChunkSend_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        Call myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlWebDavChunkSend, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlWebDavCheckCertificate_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        Call myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlWebDavCheckCertificate, m_ParameterInfo, m_DeviceInfo)
    End Sub

#End Region

#Region "外部からの操作"

    ''' <summary>
    ''' GUI上のアイテム比較
    ''' </summary>
    ''' <returns>比較結果</returns>
    ''' <remarks></remarks>
    Public Function ReviewSubItem() As DataObjectV511s.Device.Common.CEnumDefine.EEditFlag

        ' Uses the same -1 argument as the call made during loading and returns the helper's edit
        ' flag to the caller.
        Return myControl.ReviewSubItem(-1)
    End Function

#End Region

#End Region

#Region "イベント"

    ''' <summary>
    ''' Data is loaded here on Load rather than in the constructor, so the controls hold no device
    ''' values until the form first loads.
    ''' </summary>
    Private Sub MfpWebDavSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Call ObjectToGUI()
    End Sub

#End Region

End Class
End Namespace
