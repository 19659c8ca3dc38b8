' Shows and edits a device's web service network settings: SSL use, certificate checks, friendly
' name and publication. The constructor builds the designer controls and then the shared CControl
' helper, which owns the settings list view. On Load, ObjectToGUI copies the device's values into
' four editor controls, builds one list row per editor, and only then wires the DataChanged
' handlers. Selecting a row hides every editor and shows the one mapped to that row. GUIToObject
' writes the editors' values back into the device's web service settings.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.SecurityPersonalization
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports CtrPh10 = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.CCtrPh10PluginTypes
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter
Namespace GUI.MdiChild.AdminSetting.Network
''' <summary>
''' P[Xt@쐬p[xNX
''' </summary>
Partial Public Class MfpWebServiceSetting
    Inherits AbstractMfpView

#Region "}o["
    'bZ[WŽgpNX
    Private myMessageBox As CMessageBox
    ''' <summary>
    ''' Shared helper built in myInit from this form, the device admin settings and lstSetting;
    ''' every list-building, review and change notification in this class goes through it.
    ''' </summary>
    Private myControl As Common.CControl

    '@\ƃ[UIRg[̃}bsO
    Private myTypeList() As CConst.TypeAdminSetting
    'SSL 
    Private myIsSSL As Boolean
        
#End Region

    Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As CDevice, ByVal _ParameterInfo As CParameterInfo)
        MyBase.new(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
        '̌ĂԃC^[tF[XŐ錾AeN^Ă܂ŌĂяoȂƁAؕʂԂ߂Ȃ
        Me.InitializeComponent()
        ' myInit must come after InitializeComponent, since it reads lblName, lstSetting, ToolTip1
        ' and the editor controls that the designer creates.
        myInit()
    End Sub

    ''' <summary>
    ''' o^
    ''' </summary>
    Private Sub myInit()

        myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)
        myControl = New Common.CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, lstSetting, m_ParameterInfo, -1)

        '[UI̐ݒ
        CFormUtility.SetControlStyle(Me, ToolTip1)
        Call CTitle.InitPanel(lblName, lblTitle_Acs, lblDetail)
        myControl.InitControl(CtrPh10.FunctionTreeNodeType.AdminWebServiceSettingType, m_ParameterInfo, Nothing)

        'i[͎͂hłBYɂK֐΁B
        AllInitialize()

        'BOX\p̐ݒ\̍ڂŁA\I
        myControl.InitListView(22, False)

        ' The title box copies lblName's text, so this has to follow InitPanel, which is handed
        ' lblName.
        txtTitle.Text = lblName.Text

    End Sub

    ''' <summary>
    ''' ʍ\ƂɃZbg
    ''' </summary>
    ''' <remarks>\p̐ݒ̃}b和</remarks>
    Private Sub InitForm()
        Dim targetControl As Common.CControl = myControl

        With targetControl
            '---x`FbN\]Ԃ
            .BeginUpdateListView()

            ' Each call adds one list row for an editor, and myTypeList is passed along and later
            ' indexed by row number in lstSetting_SelectedIndexChanged, so reordering these calls
            ' changes which editor a row opens.
            Call .CreateViewSubItem("ColumnName_WebServiceSSLEnable", _
                        CConst.TypeAdminSetting.ctlWebServiceEnableSsl, myTypeList)

            Call .CreateViewSubItem("ColumnName_CheckCertificate", _
                        CConst.TypeAdminSetting.ctlWebServiceCheckCertificate, myTypeList)

            Call .CreateViewSubItem("ColumnName_WebServiceFriendlyName", _
                        CConst.TypeAdminSetting.ctlWebServiceFriendlyName, myTypeList)

            Call .CreateViewSubItem("ColumnName_WebServicePublicationService", _
                        CConst.TypeAdminSetting.ctlWebServicePublicationService, myTypeList)
            '---X

            .EndUpdateListView()
        End With

    End Sub

    ''' <summary>
    ''' f[^Op[XGUI
    ''' </summary>
    ''' <remarks>Op[XGMf[^</remarks>
    Private Sub ObjectToGUI()

        ' Whether the device holds an SSL certificate; read before the list is built so the check
        ' at the end of this method can disable the SSL option.
        myIsSSL = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsSslCertificate

        With m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebService.WebService
            Call ctlWebServiceEnableSsl.SetData(.IsEnableSsl)
            Call ctlWebServiceFriendlyName.SetData(.FriendlyName)
            Call ctlWebServicePublicationService.SetData(.IsPublicationService)

            ' The certificate editor takes four flags in the order expiration date, key
            ' directions, chain, lapse confirmation; GetData in GUIToObject uses the same order.
            Call ctlWebServiceCheckCertificate.SetData( _
                    .VerificationStrength.IsExpirationDate, _
                    .VerificationStrength.IsKeyDirections, _
                    .VerificationStrength.IsChain, _
                    .VerificationStrength.IsLapseConfirmation)
        End With
        'Q[hLXg\ݒ
        Me.InitForm()

        ' Handlers are attached only after this, so the SetData calls above reach no handler of
        ' this form and DataChengedProcess does not run for the initial values.
        myControl.ReviewSubItem(-1)
        '_cCGxg̒ǉ
        AddHandlerProcess()

        Dim objItem As ListViewItem
        ' Without an SSL certificate the SSL switch is disabled and its row greyed; the row is
        ' found by matching its Tag to the control's Name, and the loop stops at the first match.
        If myIsSSL = False Then
            '܂SSLȊO(Ptithtj̏ꍇ
            ctlWebServiceEnableSsl.Enabled = False
            For Each objItem In lstSetting.Items
                With objItem
                    If .Tag.ToString = ctlWebServiceEnableSsl.Name Then
                        '_F̎O
                        .ForeColor = SystemColors.ControlDark
                        Exit For
                    End If
                End With
            Next
        End If

    End Sub

    ''' <summary>
    ''' GUIIuWFNg֋lߏ
    ''' </summary>
    ''' <param name="objDeviceAdminSetting">WFNg</param>
    ''' <remarks>GUIŐݒlIuWFNgɐݒ肷</remarks>
    Public Sub GUIToObject(ByRef objDeviceAdminSetting As CDeviceAdminSetting)

        ' Copies each editor's value back into the same m_DeviceInfo web service fields that
        ' ObjectToGUI read from.
        With m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebService.WebService
            Call ctlWebServiceEnableSsl.GetData(.IsEnableSsl)
            Call ctlWebServiceFriendlyName.GetData(.FriendlyName)
            Call ctlWebServicePublicationService.GetData(.IsPublicationService)

            Call ctlWebServiceCheckCertificate.GetData( _
                        .VerificationStrength.IsExpirationDate, _
                        .VerificationStrength.IsKeyDirections, _
                        .VerificationStrength.IsChain, _
                        .VerificationStrength.IsLapseConfirmation)

        End With

    End Sub

    ''' <summary>
    ''' ݒ胊XnߗDI{bNXIIXNp[
    ''' </summary>
    Private Sub lstSetting_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSetting.SelectedIndexChanged
        ' Selection changes can arrive with nothing selected; then the current editor simply stays
        ' visible. Otherwise every editor is hidden first, so only the one for the first selected
        ' row, looked up through myTypeList, is shown.
        If lstSetting.SelectedIndices.Count > 0 Then
            Call AllOff()
            Call myControl.VisibleTargetPanel(myTypeList(lstSetting.SelectedIndices(0)))
        Else
            Return
        End If
    End Sub

    Private Sub SetControlEnable(ByVal blnEnable As Boolean)
        Return
    End Sub

    Private Sub AllOff()
        ctlWebServiceEnableSsl.Visible = False
        ctlWebServiceFriendlyName.Visible = False
        ctlWebServicePublicationService.Visible = False
        ctlWebServiceCheckCertificate.Visible = False
    End Sub

    Private Sub AllInitialize()
        ' Fill docking lets whichever editor is visible take the whole panel area; all four share
        ' it, and AllOff hides them between selections.
        ctlWebServiceEnableSsl.Dock = DockStyle.Fill
        ctlWebServiceFriendlyName.Dock = DockStyle.Fill
        ctlWebServicePublicationService.Dock = DockStyle.Fill
        ctlWebServiceCheckCertificate.Dock = DockStyle.Fill
    End Sub

    ''' <summary>
    ''' _}CxgnhƏǉ
    ''' </summary>
    Private Sub AddHandlerProcess()

        'ϐύXΉCxg
        AddHandler ctlWebServiceEnableSsl.DataChanged, AddressOf ctlWebServiceEnableSsl_DataChanged
        AddHandler ctlWebServiceFriendlyName.DataChanged, AddressOf ctlWebServiceFriendlyName_DataChanged
        AddHandler ctlWebServicePublicationService.DataChanged, AddressOf ctlWebServicePublicationService_DataChanged
        AddHandler ctlWebServiceCheckCertificate.DataChanged, AddressOf ctlWebServiceCheckCertificate_DataChanged


    End Sub

    Private Sub ctlWebServiceEnableSsl_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Each handler passes its own setting type, so the helper is told which setting changed,
        ' together with the parameter and device info.
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlWebServiceEnableSsl, m_ParameterInfo, m_DeviceInfo)
    End Sub
    Private Sub ctlWebServiceFriendlyName_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlWebServiceFriendlyName, m_ParameterInfo, m_DeviceInfo)
    End Sub
    Private Sub ctlWebServicePublicationService_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlWebServicePublicationService, m_ParameterInfo, m_DeviceInfo)
    End Sub
    Private Sub ctlWebServiceCheckCertificate_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlWebServiceCheckCertificate, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' ݒ̕ύXsꍇX֐
    ''' </summary>
    ''' <remarks>[UIőΉĂǑΉB</remarks>
    Public Function ReviewSubItem() As CEnumDefine.EEditFlag
        ' Returns the helper's edit flag, using the same -1 argument as the review done after
        ' loading in ObjectToGUI.
        Return myControl.ReviewSubItem(-1)
    End Function

    ''' <summary>
    ''' Ices
    ''' </summary>
    Private Sub MfpWebServiceSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Values are pushed into the controls on Load rather than in the constructor, after the
        ' form and helper are fully set up.
        ObjectToGUI()
    End Sub


End Class
End Namespace
