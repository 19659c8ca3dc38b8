Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent

Namespace GUI.MdiChild.AdminSetting
''' <summary>
''' Power management root page. The settings sit on its sleep, weekly timer and operating-day pages.
''' </summary>
Public Class MfpPawerManageInfo
    Inherits AbstractMfpView

    ''' <summary>
    ''' Created in myInit and used only by ReviewSubItem; the page has no rows, no selection handler
    ''' and no Load handler.
    ''' </summary>
    Private myControl As CControl

    ''' <summary>
    ''' イニシャライズ処理
    ''' </summary>
    Public Sub New(ByVal _DeviceManagementInfo As Global.DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
        ByVal _DeviceInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice, _
        ByVal _ParameterInfo As CParameterInfo)
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        ' myInit passes lstSetting, ToolTip1 and the title labels onward, so the designer controls
        ' have to be created before it is called.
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
        Me.myControl.InitControl(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminPowerManageRootType, m_ParameterInfo, Nothing)

        ' True on this root page, as on the other root pages without rows; pages that build rows
        ' in InitForm pass False instead.
        Me.myControl.InitListView(22, True)

    End Sub

    Public Function ReviewSubItem() As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag
        ' Uses the same -1 given to the CControl constructor and returns CControl's edit flag for
        ' this page unchanged.
        Return Me.myControl.ReviewSubItem(-1)
    End Function

End Class
End Namespace
