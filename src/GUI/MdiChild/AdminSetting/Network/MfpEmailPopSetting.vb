' Shows and edits a device's POP mail-receive settings as a list of setting rows, each tied to one
' detail panel. The constructor builds a CControl around the list view and docks every panel. On
' Load, ObjectToGUI copies the device's MailReceive values into the panels, builds the rows, and
' only then attaches the change handlers. Picking a row hides all panels and shows the one for
' that row's type. Each panel edit is forwarded to CControl.DataChengedProcess with its setting
' type; callers read the edited values back with GUIToObject and ask for the edit state with
' ReviewSubItem.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common

Namespace GUI.MdiChild.AdminSetting.Network
Public Class MfpEmailPopSetting
    Inherits AbstractMfpView

#Region "クラス内共通変数定義"
    Private myMessageBox As Library.CMessageBox
    Private myControl As CControl
    ''' <summary>
    ''' Setting type per list row, in row order. The selection handler treats entry i as the type of
    ''' row i, so it must stay aligned with the rows InitForm creates. It starts as Nothing and is
    ''' handed to CreateViewSubItem for each row added.
    ''' </summary>
    Private myTypeList As AdminSetting.Common.CConst.TypeAdminSetting()
#End Region

#Region "コンストラクタ"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="_DeviceManagementInfo">デバイス管理情報</param>
    ''' <param name="_DeviceInfo">デバイス情報</param>
    ''' <param name="_ParameterInfo">パラメータ情報(I/F)</param>
    Public Sub New(ByVal _DeviceManagementInfo As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV511s.CDevice, ByVal _ParameterInfo As CParameterInfo)
        ' MyBase.New has to run before myInit, which reads m_ParameterInfo and m_DeviceInfo from
        ' the base view.
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        myInit()
    End Sub

#End Region

#Region "初期処理"
    ''' <summary>
    ''' コントロール初期処理
    ''' </summary>
    Private Sub myInit()

        myMessageBox = New Library.CMessageBox(m_ParameterInfo.MessageBoxTitle)

        ' CControl is bound to DeviceDataB02's admin settings and to lstSetting, while ObjectToGUI
        ' fills the panels from DeviceData, not from DeviceDataB02.
        myControl = New CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, lstSetting, m_ParameterInfo, -1)

        'フォームコントロール初期化
        Library.CFormUtility.SetControlStyle(Me, ToolTip1)

        UserComponent.CTitle.InitPanel(lblName, _
                                       lblTitle_Acs, _
                                       lblDetail)

        'コントロール初期化
        myControl.InitControl(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminEMailPopType, m_ParameterInfo, Nothing)

        ' Runs after InitializeComponent has created the panels, so all ten exist when their Dock
        ' is set.
        AllInitialize()

        ' The list view is prepared here with no rows yet; InitForm adds the rows later, during
        ' Load.
        myControl.InitListView(22, False)

    End Sub

    ''' <summary>
    ''' Adds one list row per setting between BeginUpdateListView and EndUpdateListView. The order
    ''' of the calls here is the row order that the selection handler relies on when it indexes
    ''' myTypeList. Called from ObjectToGUI after the panels already hold their data.
    ''' </summary>
    Private Sub InitForm()
        With myControl
            .BeginUpdateListView()

            .CreateViewSubItem("ColumnName_MailReceiveEnable", _
                               CConst.TypeAdminSetting.ctlMailReceiveEnable, _
                               myTypeList)
            .CreateViewSubItem("ColumnName_MailReceiveServerAddress", _
                               CConst.TypeAdminSetting.ctlMailReceiveServerAddress, _
                               myTypeList)
            .CreateViewSubItem("ColumnName_MailReceivePortNo", _
                               CConst.TypeAdminSetting.ctlMailReceivePortNo, _
                               myTypeList)
            .CreateViewSubItem("ColumnName_MailReceiveUserSslTsl", _
                               CConst.TypeAdminSetting.ctlMailReceiveUserSslTsl, _
                               myTypeList)
            .CreateViewSubItem("ColumnName_CheckCertificate", _
                               CConst.TypeAdminSetting.ctlMailReceiveCheckCertificate, _
                               myTypeList)
            .CreateViewSubItem("ColumnName_MailReceiveUserName", _
                               CConst.TypeAdminSetting.ctlMailReceiveUserName, _
                               myTypeList)
            .CreateViewSubItem("ColumnName_MailReceiveApop", _
                               CConst.TypeAdminSetting.ctlMailReceiveApop, _
                               myTypeList)
            .CreateViewSubItem("ColumnName_MailReceiveTimeOut", _
                               CConst.TypeAdminSetting.ctlMailReceiveTimeOut, _
                               myTypeList)
            .CreateViewSubItem("ColumnName_MailReceiveMdnResult", _
                               CConst.TypeAdminSetting.ctlMailReceiveMdnResult, _
                               myTypeList)

            ' The auto-receive row is added only for IFAX-capable devices. On other devices the
            ' list has nine rows and the auto-receive panel can't be selected, though ObjectToGUI
            ' and GUIToObject still move its values.
            If m_ParameterInfo.IsSupportIfax(m_DeviceInfo) Then
                .CreateViewSubItem("ColumnName_MailReceiveAutoReceive", _
                                   CConst.TypeAdminSetting.ctlMailReceiveAutoReceive, _
                                   myTypeList)
            End If


            .EndUpdateListView()

        End With
    End Sub
#End Region

#Region "表示/採取 処理"
    ''' <summary>
    ''' Called from the Load handler. Fills each panel from the MailReceive block, then builds the
    ''' rows, applies the master checkbox state, calls ReviewSubItem and finally wires the
    ''' AddHandler handlers. Because of this order, the initial SetData calls are not routed through
    ''' the handlers added in AddHandlerProcess.
    ''' </summary>
    Private Sub ObjectToGUI()
        With m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceive

            ctlMailReceiveEnable.SetData(.IsEnable)
            ctlMailReceiveServerAddress.SetData(.ServerAddress)
            ctlMailReceivePortNo.SetData(.PortNo)

            ' The SSL/TLS flag and its own port number share one panel, as do the five certificate
            ' checks below.
            ctlMailReceiveUserSslTsl.SetData(.IsUserSslTsl, .SslTslPortNo)
            ctlMailReceiveCheckCertificate.SetData(.VerificationStrength.IsExpirationDate, _
                                                   .VerificationStrength.IsCN, _
                                                   .VerificationStrength.IsKeyDirections, _
                                                   .VerificationStrength.IsChain, _
                                                   .VerificationStrength.IsLapseConfirmation)

            ' The user name, the password-enabled flag and the password go to one panel together.
            ctlMailReceiveUserName.SetData(.User, .IsPasswordEnable, .Password)
            ctlMailReceiveApop.SetData(.IsApop)
            ctlMailReceiveTimeOut.SetData(.TimeOut)
            ctlMailReceiveMdnResult.SetData(.IsMdnResult)

            ctlMailReceiveAutoReceive.SetData(.AutoReceiveCheck.IsEnable, _
                                              .AutoReceiveCheck.PollingInterval)


        End With

        InitForm()

        SetControlEnable(ctlMailReceiveEnable.chkData_Acs.Checked)

        myControl.ReviewSubItem(-1)

        AddHandlerProcess()

    End Sub

    ''' <summary>
    ''' Copies each panel's current value into the MailReceive block of the setting object passed
    ''' in, modifying that object in place. All ten panels are read, including auto-receive even
    ''' when its row was not added. The values reflect the device only after Load has run
    ''' ObjectToGUI.
    ''' </summary>
    Public Sub GUIToObject(ByRef objDeviceAdminSetting As DataObjectV511s.Device.CDeviceAdminSetting)
        With objDeviceAdminSetting.NetworkSetting.MailReceive


            ctlMailReceiveEnable.GetData(.IsEnable)
            ctlMailReceiveServerAddress.GetData(.ServerAddress)
            ctlMailReceivePortNo.GetData(.PortNo)
            ctlMailReceiveUserSslTsl.GetData(.IsUserSslTsl, .SslTslPortNo)
            ctlMailReceiveCheckCertificate.GetData(.VerificationStrength.IsExpirationDate, _
                                                   .VerificationStrength.IsCN, _
                                                   .VerificationStrength.IsKeyDirections, _
                                                   .VerificationStrength.IsChain, _
                                                   .VerificationStrength.IsLapseConfirmation)

            ctlMailReceiveUserName.GetData(.User, .IsPasswordEnable, .Password)

            ctlMailReceiveApop.GetData(.IsApop)
            ctlMailReceiveTimeOut.GetData(.TimeOut)
            ctlMailReceiveMdnResult.GetData(.IsMdnResult)
            ctlMailReceiveAutoReceive.GetData(.AutoReceiveCheck.IsEnable, _
                                              .AutoReceiveCheck.PollingInterval)

        End With
    End Sub

#End Region

#Region "イベントハンドラ"
    Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSetting.SelectedIndexChanged
        ' When the selection is cleared nothing happens, so the last shown panel stays visible.
        ' Otherwise the first selected index picks its type from myTypeList. For example,
        ' selecting index 2, the third row, shows the ctlMailReceivePortNo panel.
        If lstSetting.SelectedIndices.Count > 0 Then
            AllOff()
            myControl.VisibleTargetPanel(myTypeList(lstSetting.SelectedIndices.Item(0)))
        End If
    End Sub
    Private Sub SetControlEnable(ByVal blnEnable As Boolean)

    End Sub
    ''' <summary>
    ''' Hides every detail panel, auto-receive included, so that only the panel VisibleTargetPanel
    ''' shows next remains visible.
    ''' </summary>
    Private Sub AllOff()
        ctlMailReceiveEnable.Visible = False
        ctlMailReceiveServerAddress.Visible = False
        ctlMailReceivePortNo.Visible = False
        ctlMailReceiveUserSslTsl.Visible = False
        ctlMailReceiveCheckCertificate.Visible = False
        ctlMailReceiveUserName.Visible = False
        ctlMailReceiveApop.Visible = False
        ctlMailReceiveTimeOut.Visible = False
        ctlMailReceiveMdnResult.Visible = False
        ctlMailReceiveAutoReceive.Visible = False
    End Sub

    ''' <summary>
    ''' Docks all ten panels to Fill so whichever one is shown takes up the whole detail area.
    ''' </summary>
    Private Sub AllInitialize()
        ctlMailReceiveEnable.Dock = DockStyle.Fill
        ctlMailReceiveServerAddress.Dock = DockStyle.Fill
        ctlMailReceivePortNo.Dock = DockStyle.Fill
        ctlMailReceiveUserSslTsl.Dock = DockStyle.Fill
        ctlMailReceiveCheckCertificate.Dock = DockStyle.Fill
        ctlMailReceiveUserName.Dock = DockStyle.Fill
        ctlMailReceiveApop.Dock = DockStyle.Fill
        ctlMailReceiveTimeOut.Dock = DockStyle.Fill
        ctlMailReceiveMdnResult.Dock = DockStyle.Fill
        ctlMailReceiveAutoReceive.Dock = DockStyle.Fill

    End Sub

#End Region

#Region "編集処理"
    ''' <summary>
    ''' Wires each panel's DataChanged event to a handler that reports that panel's setting type to
    ''' CControl.
    ''' </summary>
    Private Sub AddHandlerProcess()
        AddHandler ctlMailReceiveEnable.DataChanged, AddressOf ctlMailReceiveEnable_DataChanged
        AddHandler ctlMailReceiveServerAddress.DataChanged, AddressOf ctlMailReceiveServerAddress_DataChanged
        AddHandler ctlMailReceivePortNo.DataChanged, AddressOf ctlMailReceivePortNo_DataChanged
        AddHandler ctlMailReceiveUserSslTsl.DataChanged, AddressOf ctlMailReceiveUserSslTsl_DataChanged
        AddHandler ctlMailReceiveCheckCertificate.DataChanged, AddressOf ctlMailReceiveCheckCertificate_DataChanged
        AddHandler ctlMailReceiveUserName.DataChanged, AddressOf ctlMailReceiveUserName_DataChanged
        AddHandler ctlMailReceiveApop.DataChanged, AddressOf ctlMailReceiveApop_DataChanged
        AddHandler ctlMailReceiveTimeOut.DataChanged, AddressOf ctlMailReceiveTimeOut_DataChanged
        AddHandler ctlMailReceiveMdnResult.DataChanged, AddressOf ctlMailReceiveMdnResult_DataChanged
        AddHandler ctlMailReceiveAutoReceive.DataChanged, AddressOf ctlMailReceiveAutoReceive_DataChanged
    End Sub
    ''' <summary>
    ''' Each DataChanged handler passes its own setting type, with the parameter and device info, to
    ''' DataChengedProcess so that CControl can act on that row.
    ''' </summary>
    Private Sub ctlMailReceiveAutoReceive_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctlMailReceiveAutoReceive.DataChanged
        myControl.DataChengedProcess(AdminSetting.Common.CConst.TypeAdminSetting.ctlMailReceiveAutoReceive, _
                                     Me.m_ParameterInfo, Me.m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' Calls SetControlEnable with the master checkbox state before reporting the change, the same
    ''' step ObjectToGUI runs at load.
    ''' </summary>
    Private Sub ctlMailReceiveEnable_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        SetControlEnable(ctlMailReceiveEnable.chkData_Acs.Checked)

        myControl.DataChengedProcess(AdminSetting.Common.CConst.TypeAdminSetting.ctlMailReceiveEnable, _
                                     Me.m_ParameterInfo, Me.m_DeviceInfo)
    End Sub

    Private Sub ctlMailReceiveMdnResult_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(AdminSetting.Common.CConst.TypeAdminSetting.ctlMailReceiveMdnResult, _
                                     Me.m_ParameterInfo, Me.m_DeviceInfo)
    End Sub

    Private Sub ctlMailReceiveServerAddress_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(AdminSetting.Common.CConst.TypeAdminSetting.ctlMailReceiveServerAddress, _
                                     Me.m_ParameterInfo, Me.m_DeviceInfo)
    End Sub

    Private Sub ctlMailReceivePortNo_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(AdminSetting.Common.CConst.TypeAdminSetting.ctlMailReceivePortNo, _
                                     Me.m_ParameterInfo, Me.m_DeviceInfo)
    End Sub
    Private Sub ctlMailReceiveUserSslTsl_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(AdminSetting.Common.CConst.TypeAdminSetting.ctlMailReceiveUserSslTsl, _
                                     Me.m_ParameterInfo, Me.m_DeviceInfo)
    End Sub

    Private Sub ctlMailReceiveCheckCertificate_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(AdminSetting.Common.CConst.TypeAdminSetting.ctlMailReceiveCheckCertificate, _
                                     Me.m_ParameterInfo, Me.m_DeviceInfo)
    End Sub

    Private Sub ctlMailReceiveUserName_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(AdminSetting.Common.CConst.TypeAdminSetting.ctlMailReceiveUserName, _
                                     Me.m_ParameterInfo, Me.m_DeviceInfo)
    End Sub

    Private Sub ctlMailReceiveApop_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(AdminSetting.Common.CConst.TypeAdminSetting.ctlMailReceiveApop, _
                                     Me.m_ParameterInfo, Me.m_DeviceInfo)
    End Sub

    Private Sub ctlMailReceiveTimeOut_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(AdminSetting.Common.CConst.TypeAdminSetting.ctlMailReceiveTimeOut, _
                                     Me.m_ParameterInfo, Me.m_DeviceInfo)
    End Sub
#End Region

#Region "MfpEmailPopSetting_Load"
    ''' <summary>
    ''' Filling the panels waits for the Load event, so it runs only once the form and its controls
    ''' exist.
    ''' </summary>
    Private Sub MfpEmailPopSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ObjectToGUI()
    End Sub
#End Region

    ''' <summary>
    ''' Lets the owner ask CControl for the edit flag of the rows, using the same -1 argument that
    ''' ObjectToGUI passes.
    ''' </summary>
    Public Function ReviewSubItem() As DataObjectV511s.Device.Common.CEnumDefine.EEditFlag

        Return myControl.ReviewSubItem(-1)

    End Function
End Class
End Namespace
