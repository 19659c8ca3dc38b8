' Lets the user edit one LDAP server entry of a device's admin settings, chosen by the index
' passed to the constructor. On form load, ObjectToGUI copies that entry from the device data into
' thirteen stacked panel controls and builds the list view rows. It then bolds differing items and
' only at the end attaches the DataChanged handlers, so SetData calls during the fill reach no
' handler. Selecting a list row hides every panel and shows the one mapped to that row. Each
' change handler forwards to the shared CControl instance, and GUIToObject writes the panel values
' back into an admin setting object supplied by the caller.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common

Namespace GUI.MdiChild.AdminSetting.Network.LDAP
Partial Public Class MfpServerSetting
    Inherits AbstractMfpView

#Region "Field"
    ''' <summary>エラーメッセージ表示クラス</summary>
    Private myMessageBox As Library.CMessageBox
    ''' <summary>画面項目制御クラス</summary>
    Private myControl As CControl

    ''' <summary>
    ''' Maps list view row positions to setting types: InitForm passes it to every CreateViewSubItem
    ''' call, and the row-selection handler indexes it by the selected row, so its order must match
    ''' the row order.
    ''' </summary>
    Private myTypeList() As CConst.TypeAdminSetting
    ''' <summary>
    ''' Position of the edited entry in ServerList (0 to 4 per the Select Case in myInit), used for
    ''' loading, writing back and ReviewSubItem alike.
    ''' </summary>
    Private myIndex As Integer

    Private myLdapServer As New CLdapServer
    Private myDigestDomain As String
#End Region

#Region "Constructor"
    ''' <summary>
    ''' InitializeComponent must run before myInit, because myInit hands designer-created controls
    ''' such as lstSetting, the title labels and the ctlLdap panels to helper classes.
    ''' </summary>
    Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As CDevice, ByVal _ParameterInfo As CParameterInfo, ByVal _Index As Integer)
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.myInit(_Index)
    End Sub
#End Region

#Region "Init"
    ''' <summary>
    ''' 初期化処理
    ''' </summary>
    Private Sub myInit(ByVal _Index As Integer)
        ' Index値を格納
        myIndex = _Index

        ' メッセージボックスクラスのインスタンスを初期化
        myMessageBox = New Library.CMessageBox(m_ParameterInfo.MessageBoxTitle)

        ' 画面項目の制御を行うクラスのインスタンスを初期化
        myControl = New GUI.MdiChild.AdminSetting.Common.CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, lstSetting, m_ParameterInfo, myIndex)

        ' フォームコントロールの初期化
        ' (不要なイベントの削除や各種マスク処理)
        Library.CFormUtility.SetControlStyle(Me, ToolTip1)

        ' タイトルラベルの設定
        GUI.UserComponent.CTitle.InitPanel(lblName, lblTitle_Acs, lblDetail)

        ' 設定項目の設定(true:アライアンス有り)
        Select Case myIndex
            ' Each index selects the tree node type of the matching server; an index outside 0 to
            ' 4 matches no Case, so InitControl is not called at all.
            Case 0 : myControl.InitControl(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer1Type, m_ParameterInfo, Nothing)
            Case 1 : myControl.InitControl(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer2Type, m_ParameterInfo, Nothing)
            Case 2 : myControl.InitControl(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer3Type, m_ParameterInfo, Nothing)
            Case 3 : myControl.InitControl(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer4Type, m_ParameterInfo, Nothing)
            Case 4 : myControl.InitControl(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer5Type, m_ParameterInfo, Nothing)
        End Select

        ' パネルの初期化
        AllInitialize()

        myControl.InitListView(22, False)
    End Sub

    ''' <summary>
    ''' 機能に表示する項目を設定する
    ''' </summary>
    Private Sub InitForm()
        With myControl
            ' Rows are added between BeginUpdateListView and EndUpdateListView, and the order of
            ' the calls below fixes the row order that the selection handler relies on.
            .BeginUpdateListView()
            .CreateViewSubItem("ColumnName_LdapServerName", CConst.TypeAdminSetting.ctlLdapServerName, myTypeList)
            .CreateViewSubItem("ColumnName_LdapServerAddress", CConst.TypeAdminSetting.ctlLdapServerAddress, myTypeList)
            .CreateViewSubItem("ColumnName_LdapPortNo", CConst.TypeAdminSetting.ctlLdapPortNo, myTypeList)
            .CreateViewSubItem("ColumnName_LdapSslOn", CConst.TypeAdminSetting.ctlLdapSslOn, myTypeList)
            .CreateViewSubItem("ColumnName_CheckCertificate", CConst.TypeAdminSetting.ctlLdapCheckCertificate, myTypeList)
            .CreateViewSubItem("ColumnName_LdapSearchBase", CConst.TypeAdminSetting.ctlLdapSearchBase, myTypeList)
            .CreateViewSubItem("ColumnName_LdapMaxResult", CConst.TypeAdminSetting.ctlLdapMaxResult, myTypeList)
            .CreateViewSubItem("ColumnName_LdapAuthSetting", CConst.TypeAdminSetting.ctlLdapAuthSetting, myTypeList)
            .CreateViewSubItem("ColumnName_LdapServerAuthMethod", CConst.TypeAdminSetting.ctlLdapServerAuthMethod, myTypeList)
            .CreateViewSubItem("ColumnName_LdapReferral", CConst.TypeAdminSetting.ctlLdapReferral, myTypeList)
            .CreateViewSubItem("ColumnName_LdapSearch", CConst.TypeAdminSetting.ctlLdapSearch, myTypeList)
            .CreateViewSubItem("ColumnName_LdapLdapTimeOut", CConst.TypeAdminSetting.ctlLdapTimeOut, myTypeList)
            .CreateViewSubItem("ColumnName_LdapConnectTest", CConst.TypeAdminSetting.ctlLdapConnectTest, myTypeList)
            .EndUpdateListView()
        End With

    End Sub

#End Region

#Region "Data Process"
    ''' <summary>
    ''' データオブジェクトから画面項目へデータを設定する
    ''' </summary>
    Private Sub ObjectToGUI()
        ' Loads from m_DeviceInfo.DeviceData, while the CControl built in myInit was given
        ' DeviceDataB02.DeviceAdminSetting.
        Dim ldapSetting As CLdap = m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ldap
        ' myIndex must be a valid position in ServerList, or this lookup fails before any panel is
        ' filled.
        Dim setting As CLdapServer = ldapSetting.ServerList(myIndex)

        ' 画面項目用データ項目への設定処理  
        ctlLdapServerName.SetData(setting.ServerName)
        ctlLdapServerAddress.SetData(setting.ServerAddress)
        ctlLdapPortNo.SetData(setting.PortNo)
        ' The SSL panel takes the on/off flag and the SSL port number together, and GetData reads
        ' both back the same way.
        ctlLdapSslOn.SetData(setting.IsSslOn, setting.SslPortNo)
        'Certificate
        ctlLdapCheckCertificate.SetData(setting.VerificationStrength.IsExpirationDate, setting.VerificationStrength.IsCN, setting.VerificationStrength.IsKeyDirections, setting.VerificationStrength.IsChain, setting.VerificationStrength.IsLapseConfirmation)

        ctlLdapSearchBase.SetData(setting.SearchBase)

        ctlLdapMaxResult.SetData(setting.MaxResult)
        ' The authentication and connection-test panels receive the whole server entry rather than
        ' single fields.
        ctlLdapAuthSetting.SetData(ldapSetting.ServerList(myIndex))
        ctlLdapConnectTest.SetData(ldapSetting.ServerList(myIndex))
        
        With ldapSetting.ServerList(myIndex)
            ctlLdapServerAuthMethod.SetData(.ServerAuthenticationMethod)
            ctlLdapReferral.SetData(.IsReferral)
            ctlLdapSearch.SetData(.LdapSearch)
            ctlLdapTimeOut.SetData(.TimeOut)
        End With

        ' 設定項目の設定(true:アライアンス有り)
        InitForm()

        ' Runs after ctlLdapAuthSetting.SetData above, so the combo's SelectedValue already
        ' reflects the loaded entry when the test panel's enablement is first computed from it and
        ' this entry's address and port.
        Dim ldapServer As CLdapServer = m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Ldap.ServerList(myIndex)

        ' 接続テストボタンの使用設定
        Me.SetTextBoxEnable(CStr(ctlLdapAuthSetting.cmbAuthenticationType.SelectedValue), ldapServer.ServerAddress, ldapServer.PortNo)

        ' 設定値に食い違いがある部分をボールドにする
        myControl.ReviewSubItem(-1)

        ' イベントハンドラの追加
        Me.AddHandlerProcess()
    End Sub

    ''' <summary>
    ''' 画面項目からデータオブジェクトへデータを設定する
    ''' </summary>
    Public Sub GUIToObject(ByRef objDeviceAdminSetting As CDeviceAdminSetting)
        ' Reads back in the same order as ObjectToGUI fills, into the object the caller passes
        ' rather than into m_DeviceInfo. The connection-test panel has no GetData call here, so
        ' only the setting panels are written back.
        Dim ldapSetting As CLdap = objDeviceAdminSetting.NetworkSetting.Ldap
        Dim setting As CLdapServer = ldapSetting.ServerList(myIndex)

        ctlLdapServerName.GetData(setting.ServerName)
        ctlLdapServerAddress.GetData(setting.ServerAddress)
        ctlLdapPortNo.GetData(setting.PortNo)

        ctlLdapSslOn.GetData(setting.IsSslOn, setting.SslPortNo)
        'Certificate
        ctlLdapCheckCertificate.GetData(setting.VerificationStrength.IsExpirationDate, setting.VerificationStrength.IsCN, setting.VerificationStrength.IsKeyDirections, setting.VerificationStrength.IsChain, setting.VerificationStrength.IsLapseConfirmation)

        ctlLdapSearchBase.GetData(setting.SearchBase)

        ctlLdapMaxResult.GetData(setting.MaxResult)

        ' As in ObjectToGUI, the authentication panel works on the whole server entry.
        ctlLdapAuthSetting.GetData(ldapSetting.ServerList(myIndex))

        With ldapSetting.ServerList(myIndex)
            ctlLdapServerAuthMethod.GetData(.ServerAuthenticationMethod)
            ctlLdapReferral.GetData(.IsReferral)
            ctlLdapSearch.GetData(.LdapSearch)
            ctlLdapTimeOut.GetData(.TimeOut)
        End With
    End Sub

    ''' <summary>
    ''' データ出力用処理
    ''' </summary>
    Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSetting.SelectedIndexChanged
        ' Deselecting a row also raises SelectedIndexChanged with an empty selection. The guard
        ' skips that case, so the current panel stays visible instead of everything being hidden.
        If lstSetting.SelectedIndices.Count > 0 Then
            ' いったん、全てを非表示
            AllOff()

            ' パネルの表示(リストの状態に応じてパネル表示されるものが異なる)
            myControl.VisibleTargetPanel(Me.myTypeList(Me.lstSetting.SelectedIndices(0)))
        End If
    End Sub

    ''' <summary>
    ''' Decides in order: a missing address or port disables the whole connection-test panel
    ''' whatever the authentication type. Otherwise the combo value picks the branch: "Anonymous",
    ''' "Sasl", or any other value. For example, address and port set, "Sasl" chosen and the
    ''' password box unchecked leaves the panel disabled.
    ''' </summary>
    Private Sub SetTextBoxEnable(ByVal strLdapAuthMethod As String, ByVal strAddress As String, ByVal strPort As String)
        If String.IsNullOrEmpty(strAddress) OrElse String.IsNullOrEmpty(strPort) Then
            ctlLdapConnectTest.Enabled = False

        ElseIf strLdapAuthMethod = "Anonymous" Then '匿名ログイン
            SetAuthTypeAnonymous()

        ElseIf strLdapAuthMethod = "Sasl" Then 'DIGEST-MD5
            SetAuthTypeDigestMd5(ctlLdapAuthSetting.chkEnablePassword_Acs.Checked)
        Else
            '匿名ログイン、SASL以外
            SetAuthTypeOther(ctlLdapAuthSetting.chkEnablePassword_Acs.Checked)
        End If
        ' Runs after every branch, including the disabled ones, so the test panel always mirrors
        ' the user and domain names from the authentication panel.
        ctlLdapConnectTest.txtLoginName.Text = ctlLdapAuthSetting.txtUserName.Text
        ctlLdapConnectTest.txtDomainName.Text = ctlLdapAuthSetting.txtDomainName.Text

    End Sub

    ''' <summary>
    ''' Anonymous login needs no credentials. The panel and its connect button are enabled, but the
    ''' domain and login name fields are disabled.
    ''' </summary>
    Private Sub SetAuthTypeAnonymous()
        ctlLdapConnectTest.Enabled = True
        ctlLdapConnectTest.lblDomainName.Enabled = False
        ctlLdapConnectTest.lblLoginName.Enabled = False
        ctlLdapConnectTest.txtDomainName.Enabled = False
        ctlLdapConnectTest.txtLoginName.Enabled = False
        ctlLdapConnectTest.btnConnect_Acs.Enabled = True 'Connectはリード
    End Sub

    ''' <summary>
    ''' With the password box checked, the panel is enabled and only the domain field is editable
    ''' while the login field stays disabled. When it is unchecked, the whole panel is disabled.
    ''' </summary>
    Private Sub SetAuthTypeDigestMd5(ByVal IsChecked As Boolean)
        If IsChecked Then
            ctlLdapConnectTest.Enabled = True
            ctlLdapConnectTest.lblDomainName.Enabled = True
            ctlLdapConnectTest.lblLoginName.Enabled = False
            ctlLdapConnectTest.txtDomainName.Enabled = True
            ctlLdapConnectTest.txtLoginName.Enabled = False
            ctlLdapConnectTest.btnConnect_Acs.Enabled = True 'Connectはリード
        Else
            ctlLdapConnectTest.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same as the DIGEST-MD5 case except that the domain field is disabled too. When the password
    ''' box is unchecked, the whole panel is disabled.
    ''' </summary>
    Private Sub SetAuthTypeOther(ByVal IsChecked As Boolean)
        If IsChecked Then
            ctlLdapConnectTest.Enabled = True
            ctlLdapConnectTest.lblDomainName.Enabled = False
            ctlLdapConnectTest.lblLoginName.Enabled = False
            ctlLdapConnectTest.txtDomainName.Enabled = False
            ctlLdapConnectTest.txtLoginName.Enabled = False
            ctlLdapConnectTest.btnConnect_Acs.Enabled = True 'Connectはリード
        Else
            ctlLdapConnectTest.Enabled = False
        End If
    End Sub
#End Region

#Region "Panel"
    ''' <summary>
    ''' 全てのパネルを非表示に設定する
    ''' </summary>
    Private Sub AllOff()
        ' Hides all thirteen panels so that only the one chosen by VisibleTargetPanel remains. A
        ' new panel must be added here as well as in AllInitialize and AddHandlerProcess.
        ctlLdapServerName.Visible = False
        ctlLdapServerAddress.Visible = False
        ctlLdapPortNo.Visible = False
        ctlLdapSslOn.Visible = False
        ctlLdapCheckCertificate.Visible = False
        ctlLdapSearchBase.Visible = False
        ctlLdapMaxResult.Visible = False
        ctlLdapAuthSetting.Visible = False
        ctlLdapServerAuthMethod.Visible = False
        ctlLdapReferral.Visible = False
        ctlLdapSearch.Visible = False
        ctlLdapTimeOut.Visible = False
        ctlLdapConnectTest.Visible = False
    End Sub

    Private Sub AllInitialize()
        ' Every panel fills the same area, so they lie on top of each other and visibility alone
        ' decides which one shows.
        ctlLdapServerName.Dock = DockStyle.Fill
        ctlLdapServerAddress.Dock = DockStyle.Fill
        ctlLdapPortNo.Dock = DockStyle.Fill
        ctlLdapSslOn.Dock = DockStyle.Fill
        ctlLdapCheckCertificate.Dock = DockStyle.Fill
        ctlLdapSearchBase.Dock = DockStyle.Fill
        ctlLdapMaxResult.Dock = DockStyle.Fill

        ctlLdapAuthSetting.Dock = DockStyle.Fill

        ctlLdapServerAuthMethod.Dock = DockStyle.Fill
        ctlLdapReferral.Dock = DockStyle.Fill
        ctlLdapSearch.Dock = DockStyle.Fill
        ctlLdapTimeOut.Dock = DockStyle.Fill
        ctlLdapConnectTest.Dock = DockStyle.Fill

    End Sub

#End Region

#Region "Event Handler"
    ''' <summary>
    ''' データ変更時にデータオブジェクトへの書き戻し処理を呼び出す
    ''' </summary>
    Private Sub AddHandlerProcess()
        ' Called once, at the end of ObjectToGUI. A second call would register each handler again,
        ' so every change would be processed twice.
        AddHandler ctlLdapServerName.DataChanged, AddressOf ctlLdapServerName_DataChanged
        AddHandler ctlLdapServerAddress.DataChanged, AddressOf ctlLdapServerAddress_DataChanged
        AddHandler ctlLdapPortNo.DataChanged, AddressOf ctlLdapPortNo_DataChanged
        AddHandler ctlLdapSslOn.DataChanged, AddressOf ctlLdapSslOn_DataChanged
        AddHandler ctlLdapCheckCertificate.DataChanged, AddressOf Me.ctlLdapCheckCertificate_DataChanged
        AddHandler ctlLdapSearchBase.DataChanged, AddressOf ctlLdapSearchBase_DataChanged
        AddHandler ctlLdapMaxResult.DataChanged, AddressOf ctlLdapMaxResult_DataChanged
        AddHandler ctlLdapAuthSetting.DataChanged, AddressOf ctlLdapAuthSetting_DataChanged
        AddHandler ctlLdapServerAuthMethod.DataChanged, AddressOf ctlLdapServerAuthMethod_DataChanged
        AddHandler ctlLdapReferral.DataChanged, AddressOf ctlLdapReferral_DataChanged
        AddHandler ctlLdapSearch.DataChanged, AddressOf ctlLdapSearch_DataChanged
        AddHandler ctlLdapTimeOut.DataChanged, AddressOf ctlLdapTimeOut_DataChanged
        AddHandler ctlLdapConnectTest.DataChanged, AddressOf ctlLdapConnectTest_DataChanged
    End Sub

    ''' <summary>
    ''' Each handler passes its own setting type to DataChengedProcess, which identifies the changed
    ''' item to CControl together with the parameter and device info.
    ''' </summary>
    Private Sub ctlLdapServerName_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlLdapServerName, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlLdapServerAddress_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The address changed, so enablement is recomputed from the current panel values rather
        ' than from the stored entry, before the change is processed.
        Me.SetTextBoxEnable(CStr(ctlLdapAuthSetting.cmbAuthenticationType.SelectedValue), Me.ctlLdapServerAddress.GetValue(), ctlLdapPortNo.GetValue)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlLdapServerAddress, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlLdapPortNo_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' A port change can empty or fill the port, which switches the test panel between disabled
        ' and the state the authentication type calls for.
        Me.SetTextBoxEnable(CStr(ctlLdapAuthSetting.cmbAuthenticationType.SelectedValue), Me.ctlLdapServerAddress.GetValue(), Me.ctlLdapPortNo.GetValue)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlLdapPortNo, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' The SSL flag and SSL port come from one panel, so a change to either is reported under the
    ''' single ctlLdapSslOn type.
    ''' </summary>
    Private Sub ctlLdapSslOn_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlLdapSslOn, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' A change to any certificate check is reported under the single ctlLdapCheckCertificate type.
    ''' </summary>
    Private Sub ctlLdapCheckCertificate_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlLdapCheckCertificate, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' Reports a search base change under its own setting type, as the other single-field panels
    ''' do.
    ''' </summary>
    Private Sub ctlLdapSearchBase_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlLdapSearchBase, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' Reports a change to the maximum result count under its own setting type.
    ''' </summary>
    Private Sub ctlLdapMaxResult_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlLdapMaxResult, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlLdapAuthSetting_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Switching the authentication type or the password box changes which connection-test
        ' inputs are enabled, so they are recomputed first.
        Me.SetTextBoxEnable(CStr(ctlLdapAuthSetting.cmbAuthenticationType.SelectedValue), Me.ctlLdapServerAddress.GetValue(), Me.ctlLdapPortNo.GetValue)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlLdapAuthSetting, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' Reports a change of the server authentication method under its own setting type.
    ''' </summary>
    Private Sub ctlLdapServerAuthMethod_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlLdapServerAuthMethod, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' Reports a change of the referral flag under its own setting type.
    ''' </summary>
    Private Sub ctlLdapReferral_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlLdapReferral, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' Reports a change of the LDAP search setting under its own setting type.
    ''' </summary>
    Private Sub ctlLdapSearch_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlLdapSearch, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlLdapTimeOut_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Reports a change of the time-out value under its own setting type.
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlLdapTimeOut, m_ParameterInfo, m_DeviceInfo)
    End Sub

    Private Sub ctlLdapConnectTest_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Edits in the connection-test panel are reported too, although GUIToObject never reads
        ' this panel back.
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlLdapConnectTest, m_ParameterInfo, m_DeviceInfo)
    End Sub

#End Region

#Region "Other Event"

    Private Sub MfpServerSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Filling the panels and attaching the handlers happen here, once per form load, not in
        ' the constructor.
        Me.ObjectToGUI()
    End Sub
#End Region

#Region "Public Method"
    ''' <summary>
    ''' 設定値に食い違いがある部分をボールドにする
    ''' </summary>
    Public Overloads Function ReviewSubItem() As CEnumDefine.EEditFlag
        ' Passes this entry's index to CControl, whereas ObjectToGUI passes -1, and returns
        ' CControl's edit flag to the caller.
        Return myControl.ReviewSubItem(myIndex)
    End Function
#End Region
End Class
End Namespace
