Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent

Namespace GUI.MdiChild.AdminSetting.Network
''' <summary>
''' TCP socket page: enable, ports, SSL/TLS use and ASCII mode.
''' </summary>
Public Class MfpTcpSocketSetting
    Inherits AbstractMfpView

    ''' <summary>
    ''' Built in myInit over this view, the DeviceDataB02 admin setting and lstSetting, and used to
    ''' fill the list, show the panel for the selected row, take change notices and work out the
    ''' edit state in ReviewSubItem.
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

        ' The designer controls must exist before myInit runs, because it passes lstSetting,
        ' ToolTip1 and the title labels on and docks the five setting panels.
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
        Me.myControl.InitControl(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminTcpSocketType, m_ParameterInfo, Nothing)

        ' 各種コントロールの初期位置を合わせる
        Me.AllInitialize()

        ' Only the list view is prepared here; its rows are added later by InitForm, which
        ' ObjectToGUI calls when the control loads.
        Me.myControl.InitListView(22, False)

    End Sub

    ''' <summary>
    ''' リストビューのアイテムを初期化
    ''' </summary>
    Private Sub InitForm()
        With Me.myControl
            .BeginUpdateListView()

            ' A row added here also needs its panel named in ObjectToGUI, GUIToObject, AllOff,
            ' AllInitialize and AddHandlerProcess, since each of those lists the five panels one
            ' by one.
            .CreateViewSubItem("ColumnName_TcpEnable", CConst.TypeAdminSetting.ctlTcpSocketEnable, myTypeList)
            .CreateViewSubItem("ColumnName_TcpPortNo", CConst.TypeAdminSetting.ctlTcpSocketPortNo, myTypeList)
            .CreateViewSubItem("ColumnName_TcpSocketUserSslTsl", CConst.TypeAdminSetting.ctlTcpSocketUserSslTsl, myTypeList)
            .CreateViewSubItem("ColumnName_TcpSocketSslPortNo", CConst.TypeAdminSetting.ctlTcpSocketSslPortNo, myTypeList)
            .CreateViewSubItem("ColumnName_TcpSocketAsciiMode", CConst.TypeAdminSetting.ctlTcpSocketAsciiMode, myTypeList)

            .EndUpdateListView()
        End With
    End Sub

    ''' <summary>
    ''' 機器情報を表示
    ''' </summary>
    Private Sub ObjectToGUI()
        ' Shown values come from DeviceData, whereas CControl was built over the DeviceDataB02
        ' setting; MfpRunSetting compares these two to decide whether its page is modified.
        With m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpSocket
            ctlTcpSocketEnable.SetData(.IsEnable)
            ctlTcpSocketPortNo.SetData(.PortNo)
            ctlTcpSocketUserSslTsl.SetData(.IsUserSslTsl)
            ctlTcpSocketSslPortNo.SetData(.SslPortNo)
            ' The ASCII mode panel carries two fields, the mode flag and its own port number, and
            ' GUIToObject reads them back as the same pair.
            ctlTcpSocketAsciiMode.SetData(.IsAsciiMode, .AsciiModePortNo)
        End With
        ' Values are loaded before the handlers are attached, so loading flags nothing as edited.
        InitForm()

        ' From here on, each panel edit reaches CControl.DataChengedProcess tagged with that
        ' panel's setting type.
        AddHandlerProcess()
    End Sub

    ''' <summary>
    ''' GUIの情報を機器情報に変換して返す
    ''' </summary>
    Public Sub GUIToObject(ByRef objDeviceAdminSetting As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceAdminSetting)
        ' Mirrors ObjectToGUI field for field: each panel's GetData is handed the matching
        ' TcpSocket member of the setting passed in, so the two methods must change together.
        With objDeviceAdminSetting.NetworkSetting.TcpSocket
            ctlTcpSocketEnable.GetData(.IsEnable)
            ctlTcpSocketPortNo.GetData(.PortNo)
            ctlTcpSocketUserSslTsl.GetData(.IsUserSslTsl)
            ctlTcpSocketSslPortNo.GetData(.SslPortNo)
            ctlTcpSocketAsciiMode.GetData(.IsAsciiMode, .AsciiModePortNo)
        End With
    End Sub

    ''' <summary>
    ''' ListView内で選択中の項目が変わったときの処理を行う
    ''' </summary>
    Private Sub lstSetting_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles lstSetting.SelectedIndexChanged

        ' SelectedIndexChanged also fires when the selection is cleared; with no selected row the
        ' current panel stays shown and SelectedIndices(0) is never read.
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
        ' Hiding every panel first leaves only the one that VisibleTargetPanel picks for the
        ' selected row's type on view.
        Me.ctlTcpSocketEnable.Visible = False
        Me.ctlTcpSocketPortNo.Visible = False
        Me.ctlTcpSocketUserSslTsl.Visible = False
        Me.ctlTcpSocketSslPortNo.Visible = False
        Me.ctlTcpSocketAsciiMode.Visible = False
    End Sub

    ''' <summary>
    ''' ユーザコントロール初期位置設定
    ''' </summary>
    Private Sub AllInitialize()
        ' With every panel filling its container, what the user sees is decided by visibility
        ' alone, as set by AllOff and VisibleTargetPanel.
        Me.ctlTcpSocketEnable.Dock = DockStyle.Fill
        Me.ctlTcpSocketPortNo.Dock = DockStyle.Fill
        Me.ctlTcpSocketUserSslTsl.Dock = DockStyle.Fill
        Me.ctlTcpSocketSslPortNo.Dock = DockStyle.Fill
        Me.ctlTcpSocketAsciiMode.Dock = DockStyle.Fill
    End Sub

    ''' <summary>
    ''' ユーザコントロールのイベントをハンドリングするイベントハンドラをアドオン
    ''' </summary>
    Private Sub AddHandlerProcess()
        ' Each event is tied to a handler that names its own panel's setting type to CControl.
        AddHandler ctlTcpSocketEnable.DataChanged, AddressOf ctlTcpSocketEnable_DataChanged
        AddHandler ctlTcpSocketPortNo.DataChanged, AddressOf ctlTcpSocketPortNo_DataChanged
        AddHandler ctlTcpSocketUserSslTsl.DataChanged, AddressOf ctlTcpSocketUserSslTsl_DataChanged
        AddHandler ctlTcpSocketSslPortNo.DataChanged, AddressOf ctlTcpSocketSslPortNo_DataChanged
        AddHandler ctlTcpSocketAsciiMode.DataChanged, AddressOf ctlTcpSocketAsciiMode_DataChanged
    End Sub

    Private Sub ctlTcpSocketEnable_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' CControl receives the setting type together with the parameter and device info; the page
        ' itself records nothing about the edit.
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlTcpSocketEnable, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlTcpSocketPortNo_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlTcpSocketPortNo, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlTcpSocketUserSslTsl_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlTcpSocketUserSslTsl, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlTcpSocketSslPortNo_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlTcpSocketSslPortNo, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlTcpSocketAsciiMode_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlTcpSocketAsciiMode, m_ParameterInfo, m_DeviceInfo)
    End Sub

#End Region

    ''' <summary>
    ''' The device values are loaded when the control is loaded.
    ''' </summary>
    Private Sub MfpTcpSocketSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles MyBase.Load

        ' Loading here rather than in the constructor means list rows, panel values and change
        ' handlers all appear only once the control has loaded.
        Me.ObjectToGUI()
    End Sub

    Public Function ReviewSubItem() As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag
        ' The edit state comes wholly from CControl; unlike MfpRunSetting, which checks the error
        ' list and compares DeviceData with DeviceDataB02 itself, this page adds no checks of its
        ' own.
        Return Me.myControl.ReviewSubItem(-1)
    End Function

End Class
End Namespace
