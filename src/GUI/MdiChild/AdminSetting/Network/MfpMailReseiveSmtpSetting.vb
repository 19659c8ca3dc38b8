Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent

Namespace GUI.MdiChild.AdminSetting.Network
''' <summary>
''' SMTP receive page: ports, time-out, authentication methods and entries, and domain filters.
''' </summary>
Public Class MfpMailReseiveSmtpSetting
    Inherits AbstractMfpView

    ''' <summary>
    ''' Shared helper for the whole page. It is created in myInit over lstSetting, then builds the
    ''' rows in InitForm, shows the panel for a selected row, receives every DataChanged event and
    ''' answers ReviewSubItem, so it must exist before any of those run.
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
        ' The three arguments go straight to the base class; myInit then reads m_DeviceInfo and
        ' m_ParameterInfo, so both must be in place by the time it runs.
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        ' Must come before myInit, which uses lstSetting, ToolTip1, the title labels and every
        ' ctlMlRcvSmtp control, all of them created by the designer code.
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
        Me.myControl.InitControl(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminEmailSmtpSettingType, m_ParameterInfo, Nothing)

        ' 各種コントロールの初期位置を合わせる
        Me.AllInitialize()

        ' Last setup step, run after AllInitialize has docked the panels. Device values are not
        ' shown yet; that waits for the Load event. The arguments 22 and False are the same as on
        ' the LDAP and NetWare pages.
        Me.myControl.InitListView(22, False)

    End Sub

    ''' <summary>
    ''' リストビューのアイテムを初期化
    ''' </summary>
    Private Sub InitForm()
        With Me.myControl
            ' Every row is added between BeginUpdateListView and EndUpdateListView, so keep the
            ' two calls paired around the CreateViewSubItem block.
            .BeginUpdateListView()

            ' The call order fixes what the selection handler shows. With these 15 calls, row
            ' index 0 maps to ctlMlRcvSmtpEnable and row index 4 to ctlMlRcvSmtpTimeOut. A new row
            ' also needs its control in ObjectToGUI, GUIToObject, AllOff, AllInitialize and
            ' AddHandlerProcess.
            .CreateViewSubItem("ColumnName_MlRcvSmtpEnable", CConst.TypeAdminSetting.ctlMlRcvSmtpEnable, myTypeList)
            .CreateViewSubItem("ColumnName_MlRcvSmtpSslType", CConst.TypeAdminSetting.ctlMlRcvSmtpSslType, myTypeList)
            .CreateViewSubItem("ColumnName_MlRcvSmtpPortNo", CConst.TypeAdminSetting.ctlMlRcvSmtpPortNo, myTypeList)
            .CreateViewSubItem("ColumnName_MlRcvSmtpSslPortNo", CConst.TypeAdminSetting.ctlMlRcvSmtpSslPortNo, myTypeList)
            .CreateViewSubItem("ColumnName_MlRcvSmtpTimeOut", CConst.TypeAdminSetting.ctlMlRcvSmtpTimeOut, myTypeList)
            .CreateViewSubItem("ColumnName_MlRcvSmtpAuthType", CConst.TypeAdminSetting.ctlMlRcvSmtpAuthType, myTypeList)
            .CreateViewSubItem("ColumnName_MlRcvSmtpLoginUse", CConst.TypeAdminSetting.ctlMlRcvSmtpLoginUse, myTypeList)
            .CreateViewSubItem("ColumnName_MlRcvSmtpPlainUse", CConst.TypeAdminSetting.ctlMlRcvSmtpPlainUse, myTypeList)
            .CreateViewSubItem("ColumnName_MlRcvSmtpCramMd5Use", CConst.TypeAdminSetting.ctlMlRcvSmtpCramMd5Use, myTypeList)
            .CreateViewSubItem("ColumnName_MlRcvSmtpDigestMd5Use", CConst.TypeAdminSetting.ctlMlRcvSmtpDigestMd5Use, myTypeList)
            ' This row and the two domain filter rows below it edit controls that ObjectToGUI
            ' fills with the whole MailReceiveSmtp object rather than with one member.
            .CreateViewSubItem("ColumnName_MlRcvSmtpAuthSetting", CConst.TypeAdminSetting.ctlMlRcvSmtpAuthSetting, myTypeList)
            .CreateViewSubItem("ColumnName_MlRcvSmtpDomainFilterAdmission", CConst.TypeAdminSetting.ctlMlRcvSmtpDomainFilterAdmission, myTypeList)
            .CreateViewSubItem("ColumnName_MlRcvSmtpDomainFilterRejection", CConst.TypeAdminSetting.ctlMlRcvSmtpDomainFilterRejection, myTypeList)
            .CreateViewSubItem("ColumnName_MlRcvSmtpDsnResult", CConst.TypeAdminSetting.ctlMlRcvSmtpDsnResult, myTypeList)
            ' Last row, reached in the selection handler as index 14.
            .CreateViewSubItem("ColumnName_MlRcvSmtpMaxConnectCount", CConst.TypeAdminSetting.ctlMlRcvSmtpMaxConnectCount, myTypeList)

            .EndUpdateListView()
        End With
    End Sub

    ''' <summary>
    ''' 機器情報を表示
    ''' </summary>
    Private Sub ObjectToGUI()
        ' The values shown come from DeviceData, while myControl was built in myInit over
        ' DeviceDataB02's admin setting; these are two separate members of m_DeviceInfo.
        With m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceiveSmtp
            ctlMlRcvSmtpEnable.SetData(.IsEnable)
            ctlMlRcvSmtpSslType.SetData(.SslType)
            ctlMlRcvSmtpPortNo.SetData(.PortNo)
            ctlMlRcvSmtpSslPortNo.SetData(.SslPortNo)
            ctlMlRcvSmtpTimeOut.SetData(.TimeOut)
            ' The authentication type sits one level down, under MailReceiveSmtpAuthentication.
            ' The four method flags sit two levels down, under its AuthenticationMethod.
            ctlMlRcvSmtpAuthType.SetData(.MailReceiveSmtpAuthentication.AuthenticationType)
            ctlMlRcvSmtpLoginUse.SetData(.MailReceiveSmtpAuthentication.AuthenticationMethod.IsLoginUse)
            ctlMlRcvSmtpPlainUse.SetData(.MailReceiveSmtpAuthentication.AuthenticationMethod.IsPlainUse)
            ctlMlRcvSmtpCramMd5Use.SetData(.MailReceiveSmtpAuthentication.AuthenticationMethod.IsCramMd5Use)
            ctlMlRcvSmtpDigestMd5Use.SetData(.MailReceiveSmtpAuthentication.AuthenticationMethod.IsDigestMd5Use)
            ' These three controls receive the whole MailReceiveSmtp object and pick out the
            ' members they show themselves, so this page never names those members.
            ctlMlRcvSmtpAuthSetting.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceiveSmtp)
            ctlMlRcvSmtpDomainFilterAdmission.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceiveSmtp)
            ctlMlRcvSmtpDomainFilterRejection.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceiveSmtp)
            ctlMlRcvSmtpDsnResult.SetData(.IsDsnResult)
            ctlMlRcvSmtpMaxConnectCount.SetData(.MaxConnectCount)
        End With
        ' Values are loaded before the handlers are attached, so loading flags nothing as edited.
        InitForm()

        ' From here on, each DataChanged event reaches myControl.DataChengedProcess with that
        ' control's setting type, m_ParameterInfo and m_DeviceInfo.
        AddHandlerProcess()
    End Sub

    ''' <summary>
    ''' GUIの情報を機器情報に変換して返す
    ''' </summary>
    Public Sub GUIToObject(ByRef objDeviceAdminSetting As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceAdminSetting)
        ' Writes into the caller's objDeviceAdminSetting, not into m_DeviceInfo. The member list
        ' mirrors ObjectToGUI one for one, so a setting added to one method must be added to the
        ' other.
        With objDeviceAdminSetting.NetworkSetting.MailReceiveSmtp
            ctlMlRcvSmtpEnable.GetData(.IsEnable)
            ctlMlRcvSmtpSslType.GetData(.SslType)
            ctlMlRcvSmtpPortNo.GetData(.PortNo)
            ctlMlRcvSmtpSslPortNo.GetData(.SslPortNo)
            ctlMlRcvSmtpTimeOut.GetData(.TimeOut)
            ctlMlRcvSmtpAuthType.GetData(.MailReceiveSmtpAuthentication.AuthenticationType)
            ctlMlRcvSmtpLoginUse.GetData(.MailReceiveSmtpAuthentication.AuthenticationMethod.IsLoginUse)
            ctlMlRcvSmtpPlainUse.GetData(.MailReceiveSmtpAuthentication.AuthenticationMethod.IsPlainUse)
            ctlMlRcvSmtpCramMd5Use.GetData(.MailReceiveSmtpAuthentication.AuthenticationMethod.IsCramMd5Use)
            ctlMlRcvSmtpDigestMd5Use.GetData(.MailReceiveSmtpAuthentication.AuthenticationMethod.IsDigestMd5Use)
            ' The three composite controls receive the caller's MailReceiveSmtp object whole and
            ' write their own members into it, matching how ObjectToGUI filled them.
            ctlMlRcvSmtpAuthSetting.GetData(objDeviceAdminSetting.NetworkSetting.MailReceiveSmtp)
            ctlMlRcvSmtpDomainFilterAdmission.GetData(objDeviceAdminSetting.NetworkSetting.MailReceiveSmtp)
            ctlMlRcvSmtpDomainFilterRejection.GetData(objDeviceAdminSetting.NetworkSetting.MailReceiveSmtp)
            ctlMlRcvSmtpDsnResult.GetData(.IsDsnResult)
            ctlMlRcvSmtpMaxConnectCount.GetData(.MaxConnectCount)
        End With
    End Sub

    ''' <summary>
    ''' ListView内で選択中の項目が変わったときの処理を行う
    ''' </summary>
    Private Sub lstSetting_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles lstSetting.SelectedIndexChanged

        ' A ListView also raises this event when the selection is cleared, with no index selected.
        ' This check skips that case, so the panel shown last stays visible. Only the first
        ' selected index is used.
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
        ' Every panel is hidden before VisibleTargetPanel shows the chosen one. A control left out
        ' of this list would stay visible alongside the new one.
        Me.ctlMlRcvSmtpEnable.Visible = False
        Me.ctlMlRcvSmtpSslType.Visible = False
        Me.ctlMlRcvSmtpPortNo.Visible = False
        Me.ctlMlRcvSmtpSslPortNo.Visible = False
        Me.ctlMlRcvSmtpTimeOut.Visible = False
        Me.ctlMlRcvSmtpAuthType.Visible = False
        Me.ctlMlRcvSmtpLoginUse.Visible = False
        Me.ctlMlRcvSmtpPlainUse.Visible = False
        Me.ctlMlRcvSmtpCramMd5Use.Visible = False
        Me.ctlMlRcvSmtpDigestMd5Use.Visible = False
        Me.ctlMlRcvSmtpAuthSetting.Visible = False
        Me.ctlMlRcvSmtpDomainFilterAdmission.Visible = False
        Me.ctlMlRcvSmtpDomainFilterRejection.Visible = False
        Me.ctlMlRcvSmtpDsnResult.Visible = False
        Me.ctlMlRcvSmtpMaxConnectCount.Visible = False
    End Sub

    ''' <summary>
    ''' ユーザコントロール初期位置設定
    ''' </summary>
    Private Sub AllInitialize()
        ' Each panel is docked to fill its parent. Which one is seen is then decided only by the
        ' Visible settings in AllOff and VisibleTargetPanel.
        Me.ctlMlRcvSmtpEnable.Dock = DockStyle.Fill
        Me.ctlMlRcvSmtpSslType.Dock = DockStyle.Fill
        Me.ctlMlRcvSmtpPortNo.Dock = DockStyle.Fill
        Me.ctlMlRcvSmtpSslPortNo.Dock = DockStyle.Fill
        Me.ctlMlRcvSmtpTimeOut.Dock = DockStyle.Fill
        Me.ctlMlRcvSmtpAuthType.Dock = DockStyle.Fill
        Me.ctlMlRcvSmtpLoginUse.Dock = DockStyle.Fill
        Me.ctlMlRcvSmtpPlainUse.Dock = DockStyle.Fill
        Me.ctlMlRcvSmtpCramMd5Use.Dock = DockStyle.Fill
        Me.ctlMlRcvSmtpDigestMd5Use.Dock = DockStyle.Fill
        Me.ctlMlRcvSmtpAuthSetting.Dock = DockStyle.Fill
        Me.ctlMlRcvSmtpDomainFilterAdmission.Dock = DockStyle.Fill
        Me.ctlMlRcvSmtpDomainFilterRejection.Dock = DockStyle.Fill
        Me.ctlMlRcvSmtpDsnResult.Dock = DockStyle.Fill
        Me.ctlMlRcvSmtpMaxConnectCount.Dock = DockStyle.Fill
    End Sub

    ''' <summary>
    ''' ユーザコントロールのイベントをハンドリングするイベントハンドラをアドオン
    ''' </summary>
    Private Sub AddHandlerProcess()
        ' Each control gets its own handler, so DataChengedProcess learns which setting changed
        ' from the handler that calls it, not from sender.
        AddHandler ctlMlRcvSmtpEnable.DataChanged, AddressOf ctlMlRcvSmtpEnable_DataChanged
        AddHandler ctlMlRcvSmtpSslType.DataChanged, AddressOf ctlMlRcvSmtpSslType_DataChanged
        AddHandler ctlMlRcvSmtpPortNo.DataChanged, AddressOf ctlMlRcvSmtpPortNo_DataChanged
        AddHandler ctlMlRcvSmtpSslPortNo.DataChanged, AddressOf ctlMlRcvSmtpSslPortNo_DataChanged
        AddHandler ctlMlRcvSmtpTimeOut.DataChanged, AddressOf ctlMlRcvSmtpTimeOut_DataChanged
        AddHandler ctlMlRcvSmtpAuthType.DataChanged, AddressOf ctlMlRcvSmtpAuthType_DataChanged
        AddHandler ctlMlRcvSmtpLoginUse.DataChanged, AddressOf ctlMlRcvSmtpLoginUse_DataChanged
        AddHandler ctlMlRcvSmtpPlainUse.DataChanged, AddressOf ctlMlRcvSmtpPlainUse_DataChanged
        AddHandler ctlMlRcvSmtpCramMd5Use.DataChanged, AddressOf ctlMlRcvSmtpCramMd5Use_DataChanged
        AddHandler ctlMlRcvSmtpDigestMd5Use.DataChanged, AddressOf ctlMlRcvSmtpDigestMd5Use_DataChanged
        AddHandler ctlMlRcvSmtpAuthSetting.DataChanged, AddressOf ctlMlRcvSmtpAuthSetting_DataChanged
        AddHandler ctlMlRcvSmtpDomainFilterAdmission.DataChanged, AddressOf ctlMlRcvSmtpDomainFilterAdmission_DataChanged
        AddHandler ctlMlRcvSmtpDomainFilterRejection.DataChanged, AddressOf ctlMlRcvSmtpDomainFilterRejection_DataChanged
        AddHandler ctlMlRcvSmtpDsnResult.DataChanged, AddressOf ctlMlRcvSmtpDsnResult_DataChanged
        AddHandler ctlMlRcvSmtpMaxConnectCount.DataChanged, AddressOf ctlMlRcvSmtpMaxConnectCount_DataChanged
    End Sub

    ''' <summary>
    ''' Passes the same type used for this control's row in InitForm. A handler given another row's
    ''' type would pass that other setting to DataChengedProcess.
    ''' </summary>
    Private Sub ctlMlRcvSmtpEnable_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlMlRcvSmtpEnable, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlMlRcvSmtpSslType_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlMlRcvSmtpSslType, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlMlRcvSmtpPortNo_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlMlRcvSmtpPortNo, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlMlRcvSmtpSslPortNo_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlMlRcvSmtpSslPortNo, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlMlRcvSmtpTimeOut_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlMlRcvSmtpTimeOut, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlMlRcvSmtpAuthType_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlMlRcvSmtpAuthType, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlMlRcvSmtpLoginUse_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlMlRcvSmtpLoginUse, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlMlRcvSmtpPlainUse_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlMlRcvSmtpPlainUse, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlMlRcvSmtpCramMd5Use_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlMlRcvSmtpCramMd5Use, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlMlRcvSmtpDigestMd5Use_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlMlRcvSmtpDigestMd5Use, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlMlRcvSmtpAuthSetting_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlMlRcvSmtpAuthSetting, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlMlRcvSmtpDomainFilterAdmission_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Admission and rejection have separate types, so DataChengedProcess can tell the two
        ' apart even though both controls edit the same MailReceiveSmtp object.
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlMlRcvSmtpDomainFilterAdmission, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlMlRcvSmtpDomainFilterRejection_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlMlRcvSmtpDomainFilterRejection, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlMlRcvSmtpDsnResult_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlMlRcvSmtpDsnResult, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlMlRcvSmtpMaxConnectCount_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Last of the fifteen handlers, matching the last row added in InitForm.
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlMlRcvSmtpMaxConnectCount, m_ParameterInfo, m_DeviceInfo)
    End Sub

#End Region

    ''' <summary>
    ''' The device values are loaded when the control is loaded.
    ''' </summary>
    Private Sub MfpMailReseiveSmtpSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles MyBase.Load

        ' Values are loaded here rather than in the constructor, so they are set after myInit has
        ' docked the panels and prepared the list view.
        Me.ObjectToGUI()
    End Sub

    ''' <summary>
    ''' Returns the page's edit flag as myControl works it out.
    ''' </summary>
    Public Function ReviewSubItem() As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag
        ' The -1 here is the same value given to the CControl constructor in myInit.
        Return Me.myControl.ReviewSubItem(-1)
    End Function

End Class
End Namespace
