' Shows the device's S/MIME settings as a list of eight items, where selecting a row hides every
' editor control and shows only the one for that row. The constructor runs myInit, which creates
' the CControl helper, docks the controls and prepares the list. The form's Load event then runs
' ObjectToGUI, which fills the controls from the device data, builds the rows, applies the enable
' rules and only afterwards attaches the DataChanged handlers. GUIToObject copies the control
' values back into an admin-setting object the caller supplies. myCondition and myTypeList are the
' shared state that links these steps.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network


Namespace GUI.MdiChild.AdminSetting.Network
Public Class MfpSmimeSetting
    Inherits AbstractMfpView

#Region "プロパティ"
    ''' <summary>
    ''' Created in myInit from the parameter info's message-box title; no other member in this class
    ''' reads it.
    ''' </summary>
    Private myMessageBox As CMessageBox
    ''' <summary>
    ''' Helper that owns the list view and the per-item panels; every list, panel and
    ''' change-tracking call in this form goes through it.
    ''' </summary>
    Private myControl As CControl
    ''' <summary>
    ''' Maps a list row index to its setting type; lstSetting_SelectedIndexChanged indexes it with
    ''' the selected row, and each CreateViewSubItem call receives it.
    ''' </summary>
    Private myTypeList() As CConst.TypeAdminSetting
    ''' <summary>
    ''' Snapshot of IsCondition taken in ObjectToGUI; SetControlEnable reads this field rather than
    ''' ctlSmimeCondition, and no DataChanged handler is attached to ctlSmimeCondition, so editing
    ''' that control does not change which controls are enabled.
    ''' </summary>
    Private myCondition As Boolean
#End Region

#Region "コンストラクタ"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New(ByVal _DeviceManagementInfo _
                        As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                   ByVal _DeviceInfo As v4.DataObjectV511s.CDevice, _
                   ByVal _ParameterInfo As CParameterInfo)

        ' myInit reads m_ParameterInfo and m_DeviceInfo, so it runs only after the base
        ' constructor has received these arguments.
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        ' Creates lstSetting, ToolTip1, the title labels and the ctlSmime controls that myInit
        ' uses, so it must come before myInit.
        Me.InitializeComponent()

        Me.myInit()

    End Sub
#End Region


#Region "初期処理"
    ''' <summary>
    ''' 初期処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub myInit()
        myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)

        ' The helper is bound to this form, the B02 admin-setting data and lstSetting; later calls
        ' such as InitControl and InitListView depend on it existing.
        myControl = New CControl(Me, _
                                 Me.m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, _
                                 Me.lstSetting, _
                                 Me.m_ParameterInfo, _
                                 -1)

        CFormUtility.SetControlStyle(Me, Me.ToolTip1)

        CTitle.InitPanel(Me.lblName, Me.lblTitle_Acs, Me.lblDetail)

        myControl.InitControl(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSmimeSettingType, _
                              m_ParameterInfo, _
                              Me.m_DeviceInfo)

        ' Docking every editor to Fill lets whichever control VisibleTargetPanel shows take the
        ' whole panel area, because the others are hidden by AllOff.
        Me.AllInitialize()
        myControl.InitListView(22, False)

    End Sub
    ''' <summary>
    ''' フォーム項目初期表示処理 
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitForm()
        With myControl

            ' Begin/EndUpdateListView bracket the eight CreateViewSubItem calls so the list is
            ' built as one batch; each call pairs a column-name key with its setting type and
            ' receives myTypeList.
            .BeginUpdateListView()

            .CreateViewSubItem( _
                  "ColumnName_SmimeCondition" _
                , CConst.TypeAdminSetting.ctlSmimeCondition _
                , myTypeList)
            .CreateViewSubItem( _
                  "ColumnName_SmimeEnable" _
                , CConst.TypeAdminSetting.ctlSmimeEnable _
                , myTypeList)
            .CreateViewSubItem( _
                  "ColumnName_SmimeSignature" _
                , CConst.TypeAdminSetting.ctlSmimeSignature _
                , myTypeList)
            .CreateViewSubItem( _
                  "ColumnName_SmimeEncryption" _
                , CConst.TypeAdminSetting.ctlSmimeEncryption _
                , myTypeList)
            .CreateViewSubItem( _
                  "ColumnName_SmimeUntrustedMail" _
                , CConst.TypeAdminSetting.ctlSmimeUntrustedMail _
                , myTypeList)
            .CreateViewSubItem( _
                  "ColumnName_SmimeAutomaticObtain" _
                , CConst.TypeAdminSetting.ctlSmimeAutomaticObtain _
                , myTypeList)
            .CreateViewSubItem( _
                  "ColumnName_SmimePrintInfomation" _
                , CConst.TypeAdminSetting.ctlSmimePrintInfomation _
                , myTypeList)
            .CreateViewSubItem( _
                  "ColumnName_CheckCertificate" _
                , CConst.TypeAdminSetting.ctlSmimeCheckCertificate _
                , myTypeList)

            ' Must match BeginUpdateListView above; leaving it out would leave the list in update
            ' mode.
            .EndUpdateListView()

        End With
    End Sub
#End Region


#Region "設定データ →　コントロール"
    ''' <summary>
    ''' 設定データ →　コントロール
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ObjectToGUI()
        Dim objSmimeSetting As CSmimeSetting

        ' Reads from DeviceData, while myControl was built over DeviceDataB02 in myInit.
        objSmimeSetting = m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Smime

        ' Captured before SetControlEnable runs further down, which needs this value to decide the
        ' enabled states.
        myCondition = objSmimeSetting.IsCondition
        Me.ctlSmimeCondition.SetData(objSmimeSetting.IsCondition)
        Me.ctlSmimeEnable.SetData(objSmimeSetting.IsEnable)
        Me.ctlSmimeSignature.SetData(objSmimeSetting.Signature)
        Me.ctlSmimeEncryption.SetData(objSmimeSetting.Encryption)
        Me.ctlSmimeUntrustedMail.SetData(objSmimeSetting.IsUntrustedMail)
        Me.ctlSmimeAutomaticObtain.SetData(objSmimeSetting.IsAutomaticObtain)
        Me.ctlSmimePrintInfomation.SetData(objSmimeSetting.IsPrintInfomation)
        ' One control carries all four certificate checks; GUIToObject passes the same four flags
        ' in the same order, so changing the order here requires changing it there too.
        Me.ctlSmimeCheckCertificate.SetData(objSmimeSetting.VerificationStrength.IsExpirationDate, _
                                            objSmimeSetting.VerificationStrength.IsKeyDirections, _
                                            objSmimeSetting.VerificationStrength.IsChain, _
                                            objSmimeSetting.VerificationStrength.IsLapseConfirmation)
        ' Clears only the local reference; the device data itself is unchanged.
        objSmimeSetting = Nothing

        'フォーム項目初期表示処理
        Me.InitForm()

        '-連動項目設定
        Me.SetControlEnable(Me.ctlSmimeEnable.chkData_Acs.Checked)

        'リスト更新
        myControl.ReviewSubItem(-1)

        'イベントハンドラー設定
        Me.AddHandlerProcess()

    End Sub
#End Region

#Region "コントロール→ 設定データ"
    ''' <summary>
    ''' GUI値→データコピー 
    ''' </summary>
    ''' <param name="objDeviceAdminSetting">AdminSettingデータ</param>
    ''' <remarks></remarks>
    Public Sub GUIToObject(ByRef objDeviceAdminSetting As CDeviceAdminSetting)
        ' Writes into the caller's object in place; objDeviceAdminSetting itself is never
        ' reassigned. Values are read from all eight controls whether or not they are currently
        ' enabled.
        Dim ObjSmimeSetting As CSmimeSetting

        ObjSmimeSetting = objDeviceAdminSetting.NetworkSetting.Smime

        Me.ctlSmimeCondition.GetData(ObjSmimeSetting.IsCondition)
        Me.ctlSmimeEnable.GetData(ObjSmimeSetting.IsEnable)
        Me.ctlSmimeSignature.GetData(ObjSmimeSetting.Signature)
        Me.ctlSmimeEncryption.GetData(ObjSmimeSetting.Encryption)
        Me.ctlSmimeUntrustedMail.GetData(ObjSmimeSetting.IsUntrustedMail)
        Me.ctlSmimeAutomaticObtain.GetData(ObjSmimeSetting.IsAutomaticObtain)
        Me.ctlSmimePrintInfomation.GetData(ObjSmimeSetting.IsPrintInfomation)
        Me.ctlSmimeCheckCertificate.GetData(ObjSmimeSetting.VerificationStrength.IsExpirationDate, _
                                            ObjSmimeSetting.VerificationStrength.IsKeyDirections, _
                                            ObjSmimeSetting.VerificationStrength.IsChain, _
                                            ObjSmimeSetting.VerificationStrength.IsLapseConfirmation)
        ObjSmimeSetting = Nothing
    End Sub

#End Region

#Region "コントロールのディセーブル処理 "
    ''' <summary>
    ''' リスト選択処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lstSetting_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSetting.SelectedIndexChanged
        ' SelectedIndexChanged also fires when the selection is cleared; with no selected row the
        ' current panel stays as it is.
        If Me.lstSetting.SelectedIndices.Count > 0 Then
            Me.AllOff()
            ' Hides everything, then shows only the panel whose type is stored in myTypeList at
            ' the selected row index.
            myControl.VisibleTargetPanel(myTypeList(Me.lstSetting.SelectedIndices(0)))
        End If
    End Sub

    ''' <summary>
    ''' コントロールのディセーブル処理 
    ''' </summary>
    ''' <param name="blnEnable"></param>
    ''' <remarks></remarks>
    Private Sub SetControlEnable(ByVal blnEnable As Boolean)

        '-有効に連動
        Me.ctlSmimeEnable.Enabled = myCondition
        ' Example: with myCondition True and blnEnable False, ctlSmimeEnable is enabled and the
        ' other controls handled here are disabled; with myCondition False, every control set in
        ' this method is disabled, whatever blnEnable is.
        Me.ctlSmimeSignature.Enabled = myCondition And blnEnable
        Me.ctlSmimeEncryption.Enabled = myCondition And blnEnable
        Me.ctlSmimeUntrustedMail.Enabled = myCondition And blnEnable
        With m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security
            ' When the security level is "High", automatic obtain is forced off and unchecked,
            ' overriding both myCondition and blnEnable; otherwise it follows the same rule as the
            ' other dependent controls.
            If (.SecurityLevel = "High") Then
                Me.ctlSmimeAutomaticObtain.Enabled = False
                Me.ctlSmimeAutomaticObtain.SetData(False)
            Else
                Me.ctlSmimeAutomaticObtain.Enabled = myCondition And blnEnable
            End If
        End With


        Me.ctlSmimePrintInfomation.Enabled = myCondition And blnEnable
        Me.ctlSmimeCheckCertificate.Enabled = myCondition And blnEnable

    End Sub

    ''' <summary>
    ''' すべて非表示 
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AllOff()

        Me.ctlSmimeCondition.Visible = False
        Me.ctlSmimeEnable.Visible = False
        Me.ctlSmimeSignature.Visible = False
        Me.ctlSmimeEncryption.Visible = False
        Me.ctlSmimeUntrustedMail.Visible = False
        Me.ctlSmimeAutomaticObtain.Visible = False
        Me.ctlSmimePrintInfomation.Visible = False
        Me.ctlSmimeCheckCertificate.Visible = False

    End Sub

    ''' <summary>
    ''' 全てのコントロールをDockstyle.Fillに設定する 
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AllInitialize()

        Me.ctlSmimeCondition.Dock = DockStyle.Fill
        Me.ctlSmimeEnable.Dock = DockStyle.Fill
        Me.ctlSmimeSignature.Dock = DockStyle.Fill
        Me.ctlSmimeEncryption.Dock = DockStyle.Fill
        Me.ctlSmimeUntrustedMail.Dock = DockStyle.Fill
        Me.ctlSmimeAutomaticObtain.Dock = DockStyle.Fill
        Me.ctlSmimePrintInfomation.Dock = DockStyle.Fill
        Me.ctlSmimeCheckCertificate.Dock = DockStyle.Fill

    End Sub
#End Region

#Region "OnDataChangedハンドラー設定 "

    ''' <summary>
    ''' Called once per ObjectToGUI; ctlSmimeCondition is deliberately not in this list, so it has
    ''' no change handler here.
    ''' </summary>
    Private Sub AddHandlerProcess()
        AddHandler Me.ctlSmimeEnable.DataChanged, AddressOf ctlSmimeEnable_DataChanged
        AddHandler Me.ctlSmimeSignature.DataChanged, AddressOf ctlSmimeSignature_DataChanged
        AddHandler Me.ctlSmimeEncryption.DataChanged, AddressOf ctlSmimeEncryption_DataChanged
        AddHandler Me.ctlSmimeUntrustedMail.DataChanged, AddressOf ctlSmimeUntrustedMail_DataChanged
        AddHandler Me.ctlSmimeAutomaticObtain.DataChanged, AddressOf ctlSmimeAutomaticObtain_DataChanged
        AddHandler Me.ctlSmimePrintInfomation.DataChanged, AddressOf ctlSmimePrintInfomation_DataChanged
        AddHandler Me.ctlSmimeCheckCertificate.DataChanged, AddressOf ctlSmimeCheckCertificate_DataChanged
    End Sub

    ''' <summary>
    ''' Reapplies the enable rules first, so the dependent controls show their new state before
    ''' myControl processes the change.
    ''' </summary>
    Private Sub ctlSmimeEnable_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.SetControlEnable(Me.ctlSmimeEnable.chkData_Acs.Checked)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlSmimeEnable, _
                                     m_ParameterInfo, _
                                     m_DeviceInfo)
    End Sub
    ''' <summary>
    ''' Like the remaining handlers, this only forwards its own setting type to myControl for change
    ''' processing.
    ''' </summary>
    Private Sub ctlSmimeSignature_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlSmimeSignature, _
                                     m_ParameterInfo, _
                                     m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' Forwards the encryption change to myControl under its own setting type.
    ''' </summary>
    Private Sub ctlSmimeEncryption_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlSmimeEncryption, _
                                     m_ParameterInfo, _
                                     m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' Forwards the untrusted-mail change to myControl under its own setting type.
    ''' </summary>
    Private Sub ctlSmimeUntrustedMail_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlSmimeUntrustedMail, _
                                     m_ParameterInfo, _
                                     m_DeviceInfo)
    End Sub
    ''' <summary>
    ''' Forwards the automatic-obtain change to myControl under its own setting type.
    ''' </summary>
    Private Sub ctlSmimeAutomaticObtain_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlSmimeAutomaticObtain, _
                                     m_ParameterInfo, _
                                     m_DeviceInfo)

    End Sub

    ''' <summary>
    ''' Forwards the print-information change to myControl under its own setting type.
    ''' </summary>
    Private Sub ctlSmimePrintInfomation_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlSmimePrintInfomation, _
                                     m_ParameterInfo, _
                                     m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' One event covers all four certificate-check flags, since they share a single control.
    ''' </summary>
    Private Sub ctlSmimeCheckCertificate_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlSmimeCheckCertificate, _
                                     m_ParameterInfo, _
                                     m_DeviceInfo)
    End Sub

#End Region

#Region "フォームロード "
    ''' <summary>
    ''' フォームロードイベント処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub MfpBonjourSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loading the data here, rather than in the constructor, means the controls are filled and
        ' the handlers attached when the form loads.
        ObjectToGUI()
    End Sub

#End Region


#Region "パブリックメソッド"
    ''' <summary>
    ''' 変更印設定処理
    ''' </summary>
    ''' <remarks></remarks>
    Public Function ReviewSubItem() As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag
        ' Recomputes the change marks in the same way ObjectToGUI does and returns the resulting
        ' edit flag to the caller.
        Return myControl.ReviewSubItem(-1)
    End Function
#End Region

End Class
End Namespace
