Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent

Namespace GUI.MdiChild.AdminSetting.Network
''' <summary>
''' FTP page: FTP client with its proxy, and the FTP server switch.
''' </summary>
Public Class MfpFtpSetting
    Inherits AbstractMfpView

    ''' <summary>
    ''' Created once in myInit and shared by list building, row selection, change reporting and
    ''' ReviewSubItem. It is Nothing until myInit has run.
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
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        ' myInit uses lstSetting, ToolTip1, the labels and all six FTP controls, so
        ' InitializeComponent must create them first.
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
        Me.myControl.InitControl(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminFtpType, m_ParameterInfo, Nothing)

        ' 各種コントロールの初期位置を合わせる
        Me.AllInitialize()

        ' The list view is set up only after the controls are docked. The rows are added later, in
        ' InitForm.
        Me.myControl.InitListView(22, False)

    End Sub

    ''' <summary>
    ''' リストビューのアイテムを初期化
    ''' </summary>
    Private Sub InitForm()
        With Me.myControl
            .BeginUpdateListView()

            ' The proxy rows come first, at indexes 0 and 1, and the FTP server switch is last, at
            ' index 5. For example, selecting index 2 shows ctlFtpSending. Reordering these calls
            ' also changes which control each row shows.
            .CreateViewSubItem("ColumnName_ProxyServerAddress", CConst.TypeAdminSetting.ctlProxyServerAddress, myTypeList)
            .CreateViewSubItem("ColumnName_ProxyPortNo", CConst.TypeAdminSetting.ctlProxyPortNo, myTypeList)
            ' The row named for FTP enable is tied to ctlFtpSending, which carries
            ' FtpClient.IsEnable.
            .CreateViewSubItem("ColumnName_FtpEnable", CConst.TypeAdminSetting.ctlFtpSending, myTypeList)
            .CreateViewSubItem("ColumnName_FtpPortNo", CConst.TypeAdminSetting.ctlFtpPortNo, myTypeList)
            .CreateViewSubItem("ColumnName_FtpTimeOut", CConst.TypeAdminSetting.ctlFtpTimeOut, myTypeList)
            ' The row named for Ftpd enable is tied to ctlFtpServer. Its value lives in the
            ' separate Ftpd object, not in FtpClient.
            .CreateViewSubItem("ColumnName_FtpdEnable", CConst.TypeAdminSetting.ctlFtpServer, myTypeList)

            .EndUpdateListView()
        End With
    End Sub

    ''' <summary>
    ''' 機器情報を表示
    ''' </summary>
    Private Sub ObjectToGUI()
        ' All six values come from DeviceData, whereas myInit gave CControl the admin setting from
        ' DeviceDataB02.
        With m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting
            ' Proxy address and port are read from FtpClient.Proxy, so the proxy settings belong
            ' to the FTP client.
            ctlProxyServerAddress.SetData(.FtpClient.Proxy.ServerAddress)
            ctlProxyPortNo.SetData(.FtpClient.Proxy.PortNo)
            ctlFtpSending.SetData(.FtpClient.IsEnable)
            ctlFtpPortNo.SetData(.FtpClient.PortNo)
            ctlFtpTimeOut.SetData(.FtpClient.TimeOut)
            ctlFtpServer.SetData(.Ftpd.IsEnable)
        End With
        ' Values are loaded before the handlers are attached, so loading flags nothing as edited.
        InitForm()

        ' AddHandler does not check for an earlier subscription, so ObjectToGUI must run only once
        ' per instance; only the Load handler calls it.
        AddHandlerProcess()
    End Sub

    ''' <summary>
    ''' GUIの情報を機器情報に変換して返す
    ''' </summary>
    Public Sub GUIToObject(ByRef objDeviceAdminSetting As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceAdminSetting)
        ' Writes into the caller's object rather than into m_DeviceInfo. Each control is given the
        ' same member that ObjectToGUI reads, so client, proxy and server values go back to where
        ' they came from.
        With objDeviceAdminSetting.NetworkSetting
            ctlProxyServerAddress.GetData(.FtpClient.Proxy.ServerAddress)
            ctlProxyPortNo.GetData(.FtpClient.Proxy.PortNo)
            ctlFtpSending.GetData(.FtpClient.IsEnable)
            ctlFtpPortNo.GetData(.FtpClient.PortNo)
            ctlFtpTimeOut.GetData(.FtpClient.TimeOut)
            ctlFtpServer.GetData(.Ftpd.IsEnable)
        End With
    End Sub

    ''' <summary>
    ''' ListView内で選択中の項目が変わったときの処理を行う
    ''' </summary>
    Private Sub lstSetting_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles lstSetting.SelectedIndexChanged

        ' Clearing the selection also raises this event, with no selected index. The guard skips
        ' that case instead of indexing an empty collection.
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
        ' All six controls are hidden first, so that only the one VisibleTargetPanel is asked to
        ' show remains.
        Me.ctlProxyServerAddress.Visible = False
        Me.ctlProxyPortNo.Visible = False
        Me.ctlFtpSending.Visible = False
        Me.ctlFtpPortNo.Visible = False
        Me.ctlFtpTimeOut.Visible = False
        Me.ctlFtpServer.Visible = False
    End Sub

    ''' <summary>
    ''' ユーザコントロール初期位置設定
    ''' </summary>
    Private Sub AllInitialize()
        ' With Fill, each control takes all the remaining space of its parent, so the visible one
        ' needs no position of its own.
        Me.ctlProxyServerAddress.Dock = DockStyle.Fill
        Me.ctlProxyPortNo.Dock = DockStyle.Fill
        Me.ctlFtpSending.Dock = DockStyle.Fill
        Me.ctlFtpPortNo.Dock = DockStyle.Fill
        Me.ctlFtpTimeOut.Dock = DockStyle.Fill
        Me.ctlFtpServer.Dock = DockStyle.Fill
    End Sub

    ''' <summary>
    ''' ユーザコントロールのイベントをハンドリングするイベントハンドラをアドオン
    ''' </summary>
    Private Sub AddHandlerProcess()
        ' A new setting needs a line here and also in InitForm, AllOff, AllInitialize, ObjectToGUI
        ' and GUIToObject; a row without a handler would never reach DataChengedProcess.
        AddHandler ctlProxyServerAddress.DataChanged, AddressOf ctlProxyServerAddress_DataChanged
        AddHandler ctlProxyPortNo.DataChanged, AddressOf ctlProxyPortNo_DataChanged
        AddHandler ctlFtpSending.DataChanged, AddressOf ctlFtpSending_DataChanged
        AddHandler ctlFtpPortNo.DataChanged, AddressOf ctlFtpPortNo_DataChanged
        AddHandler ctlFtpTimeOut.DataChanged, AddressOf ctlFtpTimeOut_DataChanged
        AddHandler ctlFtpServer.DataChanged, AddressOf ctlFtpServer_DataChanged
    End Sub

    ''' <summary>
    ''' The TypeAdminSetting value is the only argument telling DataChengedProcess which of the six
    ''' controls changed.
    ''' </summary>
    Private Sub ctlProxyServerAddress_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlProxyServerAddress, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlProxyPortNo_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlProxyPortNo, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlFtpSending_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlFtpSending, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlFtpPortNo_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlFtpPortNo, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlFtpTimeOut_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlFtpTimeOut, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlFtpServer_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlFtpServer, m_ParameterInfo, m_DeviceInfo)
    End Sub

#End Region

    ''' <summary>
    ''' The device values are loaded when the control is loaded.
    ''' </summary>
    Private Sub MfpFtpSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles MyBase.Load

        ' The rows, the loaded values and the change handlers all exist only after this Load
        ' handler has run.
        Me.ObjectToGUI()
    End Sub

    Public Function ReviewSubItem() As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag
        ' The -1 matches the last argument given to the CControl constructor in myInit.
        Return Me.myControl.ReviewSubItem(-1)
    End Function

End Class
End Namespace
