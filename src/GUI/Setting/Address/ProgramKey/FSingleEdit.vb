' Edits one program key of a device in a modal dialog. A caller sets EditProgramKey and
' OriginalProgramKey, shows the form, and reads EditProgramKey back after an OK result. On load
' the key fills a header (number and name), a set of destination panels docked in pnlMain, and
' summary labels for the scan and communication settings. Only the panel that matches the key's
' send mode is made visible. Before the form closes with OK, and before the scan or communication
' sub-dialog opens, GUIToObject reads the panels back into the key and
' Utility.CProgramKey.Validator checks it. Sub-dialogs work on copies, and their result replaces
' the edited key only when they return OK.
Option Strict Off
Option Explicit On
Namespace GUI.Setting.Address.ProgramKey
    Public Class FSingleEdit

#Region " コンストラクタ "

        ''' <summary>
        ''' Constructor. InitializeComponent must run before myInit, because myInit styles the form
        ''' and initializes the destination panels the designer creates.
        ''' </summary>
        Public Sub New(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As DataObjectV511s.CDevice)
            MyBase.New()

            'Windows フォーム デザイナでは、この呼び出しが必要です。
            InitializeComponent()

            Call myInit(_ParameterInfo, _DeviceInfo)
        End Sub

#End Region

#Region " Form Property "

#Region " 編集対象プログラムキー "
        ''' <summary>
        ''' The key being edited. It must be set before the form loads, because the Load handler
        ''' reads it. After an OK result it holds the values read back from the panels. When a
        ''' sub-dialog returns OK, this reference is replaced by a copy of the dialog's result, so a
        ''' caller should read the property again rather than keep the object it passed in.
        ''' </summary>
        Public Property EditProgramKey() As DataObjectV511s.Device.Address.CProgramKey
            Set(ByVal Value As DataObjectV511s.Device.Address.CProgramKey)
                myEditProgramKey = Value
            End Set
            Get
                Return myEditProgramKey
            End Get
        End Property
        Private myEditProgramKey As DataObjectV511s.Device.Address.CProgramKey
#End Region

#Region " 編集前のデータ "
        ''' <summary>
        ''' Baseline key that is handed as a copy to the scan and communication sub-dialogs. It must
        ''' be set before either button is clicked, because both call Copy on it. ChangeSendGroup
        ''' also resets it to device defaults.
        ''' </summary>
        Public WriteOnly Property OriginalProgramKey() As DataObjectV511s.Device.Address.CProgramKey
            Set(ByVal Value As DataObjectV511s.Device.Address.CProgramKey)
                myOriginalProgramKey = Value
            End Set
        End Property
        Private myOriginalProgramKey As DataObjectV511s.Device.Address.CProgramKey
#End Region

#Region " 各GUIコントロール用アイテムリスト "
        ''' <summary> パラメータ保持用 </summary>
        Private mySendModeList() As String
#End Region

#Region " 運送先情報リスト "
        Public WriteOnly Property IsSSLOn() As Boolean
            Set(ByVal Value As Boolean)
                myIsSSLOn = Value
            End Set
        End Property
        Private myIsSSLOn As Boolean
#End Region
#End Region

#Region " Form Variables "
        ''' <summary> Parameter Setting </summary>
        Private myParameterInfo As CParameterInfo
        ''' <summary> DeviceInfo </summary>
        Private myDeviceInfo As DataObjectV511s.CDevice
        ''' <summary>
        ''' Error dialog helper titled with the parameter's MessageBoxTitle; SetFocusErrorControl
        ''' shows validation messages through it.
        ''' </summary>
        Private myMessageBox As Library.CMessageBox
        ''' <summary>
        ''' Resource texts cached once in myInit. Each summary label is built as its setting caption
        ''' followed by the on or off text.
        ''' </summary>
        Private myScanSetting As String
        Private myCommunicationSetting As String
        Private myOnMessage As String
        Private myOffMessage As String
        ''' <summary>
        ''' Current send mode string. ObjectToGUI and ChengePanelSetting set it, and GUIToObject
        ''' writes it back into the key, so it decides which mode the saved key carries.
        ''' </summary>
        Private mySendMode As String
        ''' <summary>
        ''' Device date as a string, built at the end of ObjectToGUI from the device's configured
        ''' date or the local clock. It is passed to the email panel and to every Validator call.
        ''' </summary>
        Private myDevDate As String
#End Region

#Region " Form Functions "

#Region " Private Functions "

#Region "myInit : Form Initialize"
        ''' <summary>
        ''' 初期化
        ''' </summary>
        Private Sub myInit( _
                ByVal _ParameterInfo As CParameterInfo, _
                ByVal _DeviceInfo As DataObjectV511s.CDevice)

            ' Called from the constructor, before Load. It caches the parameter and device objects
            ' and the resource texts, styles the form, then initializes the panels before docking
            ' them.
            myParameterInfo = _ParameterInfo
            myDeviceInfo = _DeviceInfo
            myMessageBox = New Library.CMessageBox(myParameterInfo.MessageBoxTitle)
            myScanSetting = Library.CResource.GetResource("ListColumn_ScanSetting", "", "")
            myCommunicationSetting = Library.CResource.GetResource("ListColumn_CommunicationSetting", "", "")
            myOnMessage = Library.CResource.GetResource("ListColumn_SettingOn", "", "")
            myOffMessage = Library.CResource.GetResource("ListColumn_SettingOff", "", "")

            'フォームのスタイルを設定
            Library.CFormUtility.SetFormStyle(Me, Library.CFormUtility.FormSizeType.Size_600_440, btnOK, btnCancel, Nothing, ToolTip1, HelpProvider1, myParameterInfo.HelpFolderPath, True, False, True)

            '機種とモードにより利用できる送信モードのみを表示
            Call InitControl()
            InitPanel()

        End Sub
#End Region

#Region "InitControl : 機種とモードにより利用できる送信モードのみを表示"
        ''' <summary>
        ''' Sets up the name field and each destination panel with its validator definition, the
        ''' shared required-field label and the tooltip. The fax panel also gets whether second-line
        ''' input is allowed and whether prefix/suffix is supported.
        ''' </summary>
        Private Sub InitControl()
            Dim inputMode As Boolean

            txtName.InitControl(Define.Validater.DefAddress_ProgramKey.Name, UserComponent.PsaInputText.ControlType.Label, lblName_Acs, lblNecessary, ToolTip1)

            If myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line2Setting.Equals("ReceiveOnly") Then
                inputMode = False
            Else
                inputMode = myParameterInfo.IsSupportFax2nd(myDeviceInfo, "")
            End If
            ctlFax.InitControl(Define.Validater.DefAddress_Abbr.SendConfiguration.AddressInfo.FaxMode, lblNecessary, ToolTip1, inputMode, myParameterInfo.IsSupportPrefixSuffix(myDeviceInfo))
            ctlSmb.InitControl(Define.Validater.DefAddress_Abbr.SendConfiguration.AddressInfo.SmbMode, lblNecessary, ToolTip1)
            ctlFtp.InitControl(Define.Validater.DefAddress_Abbr.SendConfiguration.AddressInfo.FtpServerMode, lblNecessary, ToolTip1)
            ' The box panel takes a select-list data type and the device's security settings
            ' instead of the required-field label.
            ctlBox.InitControl(Define.Validater.DefAddress_Abbr.SendConfiguration.AddressInfo.BoxMode, ToolTip1, UserControl.FSelectList.DataType.SelectBoxFromProgram, myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security)
            ctlEmail.InitControl(Define.Validater.DefAddress_Abbr.SendConfiguration.AddressInfo.EmailMode, lblNecessary, ToolTip1, myParameterInfo.MessageBoxTitle)
            ctlIfax.InitControl(Define.Validater.DefAddress_Abbr.SendConfiguration.AddressInfo.IfaxMode, lblNecessary, ToolTip1)
            ctlAbbr.InitControl()
            ctlGroup.InitControl()
            ctlSipFax.InitControl(Define.Validater.DefAddress_Abbr.SendConfiguration.AddressInfo.SipFaxMode, lblNecessary, ToolTip1)
            ctlIpAddFax.InitControl(Define.Validater.DefAddress_Abbr.SendConfiguration.AddressInfo.IPAddressFaxMode, lblNecessary, ToolTip1)
            ctlWebDav.InitControl(Define.Validater.DefAddress_Abbr.SendConfiguration.AddressInfo.WebDavMode, lblNecessary, ToolTip1)
        End Sub
#End Region

#Region "InitPanel : 各パネルの配置"
        ''' <summary>
        ''' Every destination panel fills pnlMain; ChengePanelSetting shows the one for the mode.
        ''' </summary>
        Private Sub InitPanel()
            ' Docking every panel with Fill stacks them on the same area, so visibility alone
            ' decides which one the user sees.
            SetPanelProperty(ctlNoSetting)
            SetPanelProperty(ctlFax)
            SetPanelProperty(ctlSmb)
            SetPanelProperty(ctlFtp)
            SetPanelProperty(ctlBox)
            SetPanelProperty(ctlEmail)
            SetPanelProperty(ctlIfax)
            SetPanelProperty(ctlGroup)
            SetPanelProperty(ctlAbbr)
            SetPanelProperty(ctlIpAddFax)
            SetPanelProperty(ctlSipFax)
            SetPanelProperty(ctlWebDav)
        End Sub
#End Region

#Region "ObjectToGUI_AddressInfo : 送信設定を画面に設定する"
        ''' <summary>
        ''' Fills every destination panel from the program key; only the one for the send mode is
        ''' shown.
        ''' </summary>
        Private Sub ObjectToGUI_AddressInfo()
            ' Every panel is filled, not only the visible one. For example, a key in Fax mode
            ' still loads its SMB fields into the hidden SMB panel, so showing another panel later
            ' displays values from the same key.
            With myEditProgramKey
                ctlFax.ObjectToGUI(.SendConfiguration.AddressInfo.FaxMode, .FaxConfiguration.FaxCommonMode)
                ctlSmb.ObjectToGUI(.SendConfiguration.AddressInfo.SmbMode)
                ctlFtp.ObjectToGUI(.SendConfiguration.AddressInfo.FtpServerMode)
                ctlBox.ObjectToGUI(.SendConfiguration.AddressInfo.BoxMode, myParameterInfo, myDeviceInfo)
                ' The email panel's S/MIME flag is true only when the device has S/MIME enabled
                ' and the key records SmimeData as "Exist". GUIToObject_AddressInfo writes the
                ' matching "Exist" or "NoExist" value.
                ctlEmail.ObjectToGUI(.SendConfiguration.AddressInfo.EmailMode, _
                                     myDeviceInfo.DeviceDataB02.DeviceAdminSetting.NetworkSetting.Smime.IsEnable AndAlso .SendConfiguration.AddressInfo.SmimeData = "Exist", _
                                     True, .SendConfiguration.AddressInfo.SmimeSetting, .KeyNo, .SendConfiguration.AddressInfo.SmimeSetting, myDevDate)
                ctlIfax.ObjectToGUI(.SendConfiguration.AddressInfo.IfaxMode, .FaxConfiguration.IfaxMode.Capability)
                ctlAbbr.ObjectToGUI(.SendConfiguration.AddressInfo, myParameterInfo, myDeviceInfo)
                ctlGroup.ObjectToGUI(.SendConfiguration.AddressInfo.GroupAbbrNo, myParameterInfo, myDeviceInfo)
                ctlSipFax.ObjectToGUI(.SendConfiguration.AddressInfo.SipFaxMode)
                ctlIpAddFax.ObjectToGUI(.SendConfiguration.AddressInfo.IPAddressFaxMode)
                ctlWebDav.ObjectToGUI(.SendConfiguration.AddressInfo.WebDavMode)
            End With
        End Sub
#End Region

#Region "SetFocusErrorControl : エラー表示"
        ''' <summary>
        ''' Shows the validation error and puts the focus on the visible destination panel, or on
        ''' the name when the name is in error.
        ''' </summary>
        Private Sub SetFocusErrorControl(ByVal strMessage As String)
            myMessageBox.ShowErrorMsg(strMessage, "")
            ' Only the first entry of the shared error list is inspected. If it refers to the name
            ' field, the name box gets the focus. Otherwise the first visible child of pnlMain
            ' gets it, which is the current mode's panel because ChengePanelSetting hides the
            ' rest.
            If Define.Validater.ErrorLists.Count > 0 AndAlso _
               CType(Define.Validater.ErrorLists.Item(0), Define.ErrorListItem).ErrorItem_PROGRAM_KEY = Define.Constant.Fixed.PROGRAM_KEY.Name Then
                txtName.Focus()
                Exit Sub
            End If
            For Each objControl As Control In pnlMain.Controls
                If objControl.Visible Then
                    objControl.Focus()
                    Exit For
                End If
            Next
        End Sub
#End Region

#Region "dispReffer : 参照許可の表示"
        Private Sub dispReffer()
            ' The label text is resolved from the device and the key's refer licence. It is
            ' refreshed on load when UseReferLicence is set, and again after the refer dialog
            ' returns OK.
            lblReferPermissionType.Text = UserControl.FSelectRefer.GetReferName(myDeviceInfo, myEditProgramKey.ReferLicence)
        End Sub
#End Region

#Region " GUIコントロールプロパティ設定 "
#Region "SetPanelProperty : 各パネルプロパティ設定"
        ''' <summary>
        ''' 各パネルプロパティ設定
        ''' </summary>
        ''' <param name="objControl"></param>
        ''' <remarks></remarks>
        Private Sub SetPanelProperty(ByVal objControl As Control)
            With objControl
                .Dock = DockStyle.Fill
            End With
        End Sub
#End Region

#Region "SetPanelVisible : パネル表示設定"
        ''' <summary>
        ''' パネル表示設定
        ''' </summary>
        ''' <param name="objControl">対象パネル</param>
        ''' <param name="blnVisible">表示・非表示</param>
        ''' <remarks></remarks>
        Private Sub SetPanelVisible(ByVal objControl As Control, ByVal blnVisible As Boolean)
            With objControl
                .Visible = blnVisible
            End With
        End Sub

#End Region

#Region "SetComboBoxItem : コンボボックスアイテム追加"
        ''' <summary>
        ''' コンボボックスアイテム追加
        ''' </summary>
        ''' <param name="target">対象のコンボボックス</param>
        ''' <param name="itemList">設定するアイテムリスト</param>
        ''' <remarks></remarks>
        Private Sub SetComboBoxItem(ByVal target As ListControl, ByVal itemList As ArrayList)
            With target
                ' Binding an ArrayList this way needs each item to expose DisplayMember and
                ' ValueMember properties, because those names are set as the member paths.
                .DataSource = itemList
                .DisplayMember = "DisplayMember"
                .ValueMember = "ValueMember"
            End With
        End Sub
#End Region

#End Region

#Region "GUIにオブジェクトの内容を設定する"
        ''' <summary>
        ''' GUIにオブジェクトの内容を設定する
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub ObjectToGUI()

            ' Reads myEditProgramKey, so EditProgramKey must be assigned before the form loads.
            With myEditProgramKey

                ' ヘッダー部分設定
                txtKeyNo.Text = .DispKeyNo
                txtName.Text = .Name

                ' An empty send group is written back into the edited key as "Scan" before the
                ' panels are filled. The key returned by OK therefore carries "Scan" even if the
                ' caller left the group blank.
                If .SendConfiguration.SendGroup = "" Then
                    .SendConfiguration.SendGroup = "Scan"
                End If
                '送信設定
                ObjectToGUI_AddressInfo()

                ' For Fax mode the communication setting is forced on. CStr(True).ToLower gives
                ' "true", the string form the summary label tests, so the label shows the on text.
                Select Case .WhatIsMySendMode
                    Case DataObjectV511s.Device.Common.CEnumDefine.SendModeType.Fax 'Fax 通信設定を既定値に。
                        .EnableCommunicationSetting = CStr(True).ToLower
                    Case Else
                        'NOP
                End Select

                ' 読込設定
                ObjectToGUI_ScanSetting(.EnableScanSetting)
                ' The communication label is drawn after the Fax override above, so it already
                ' reflects the forced value.
                ObjectToGUI_CommunicationSetting(.EnableCommunicationSetting)

                ' Captured here because the Load handler passes it to ChangeSendMode right after
                ' this method returns.
                mySendMode = .SendConfiguration.AddressInfo.SendMode

                ObjectToGUI_ReferLicence(myEditProgramKey)

                Select Case .SendConfiguration.AddressInfo.SendMode
                    Case "IPAddressFax", "SipFax"
                    Case "None"
                End Select

            End With

            ' If the device year is Nothing or empty, myDevDate uses the local clock. Otherwise
            ' the device's year, month and day strings are converted to integers and combined into
            ' a Date, which is then turned into a string.
            With myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime
                If IsNothing(.Year) OrElse .Year.Length = 0 Then
                    myDevDate = Now.ToString
                Else
                    myDevDate = New Date(Convert.ToInt32(.Year), Convert.ToInt32(.Month), Convert.ToInt32(.Day)).ToString
                End If
            End With
        End Sub
#End Region

#Region "スキャン設定を画面に設定する"
        ''' <summary>
        ''' スキャン設定を画面に設定する
        ''' </summary>
        ''' <param name="strSettingMode"></param>
        ''' <remarks></remarks>
        Private Sub ObjectToGUI_ScanSetting(ByVal strSettingMode As String)
            ' The label text is the scan caption plus the on or off text. With Option Strict Off,
            ' the string is converted to Boolean for the Case True and Case False tests, so "true"
            ' gives on and "false" gives off. The empty string is matched first as text and gives
            ' off.
            Dim msgStr As String = myScanSetting
            Select Case strSettingMode
                Case ""
                    msgStr &= myOffMessage
                Case True
                    msgStr &= myOnMessage
                Case False
                    msgStr &= myOffMessage
            End Select


            lblScanSetting.Text = msgStr
        End Sub
#End Region

#Region "通信設定を画面に設定する"
        ''' <summary>
        ''' 通信設定を画面に設定する
        ''' </summary>
        ''' <param name="strSettingMode"></param>
        ''' <remarks></remarks>
        Private Sub ObjectToGUI_CommunicationSetting(ByVal strSettingMode As String)
            ' Same rule as the scan label: an empty string or "false" appends the off text, and
            ' "true" appends the on text, after the communication caption.
            Dim msgStr As String = myCommunicationSetting
            Select Case strSettingMode
                Case ""
                    msgStr &= myOffMessage
                Case True
                    msgStr &= myOnMessage
                Case False
                    msgStr &= myOffMessage
            End Select

            lblCommunicationSetting.Text = msgStr
        End Sub
#End Region

#Region "GUIにオブジェクトの内容を設定する"
        ''' <summary>
        ''' GUIにオブジェクトの内容を設定する
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub GUIToObject(ByRef objProgramKey As DataObjectV511s.Device.Address.CProgramKey)
            'ヘッダー部(Name)
            GUIToObject_Header(objProgramKey, txtName.Text, myEditProgramKey.SendConfiguration.SendGroup, mySendMode)

            '送信設定
            GUIToObject_AddressInfo(objProgramKey)

            '参照許可
            GUIToObject_ReferLicence(objProgramKey)
        End Sub
#End Region

#Region "GUIにオブジェクトの内容を設定する(Header部)"
        ''' <summary>
        ''' GUIにオブジェクトの内容を設定する
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub GUIToObject_Header(ByRef objProgramKey As DataObjectV511s.Device.Address.CProgramKey, ByVal strName As String, ByVal strSendGroup As String, ByVal strSendMode As String)
            ' ヘッダー部分設定
            With objProgramKey
                ' ヘッダー部分設定
                .Name = strName
                ' Callers pass the current form state. GUIToObject passes the key's own send group
                ' and mySendMode, while IsDataEdited passes the group and mode it is testing.
                .SendConfiguration.SendGroup = strSendGroup
                .SendConfiguration.AddressInfo.SendMode = strSendMode
            End With
        End Sub
#End Region

#Region "GUIにオブジェクトの内容を設定する(アドレス情報部)"
        ''' <summary>
        ''' GUIにオブジェクトの内容を設定する
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub GUIToObject_AddressInfo(ByRef objProgramKey As DataObjectV511s.Device.Address.CProgramKey)
            ' Flag set by the email panel; it is turned into the SmimeData string below.
            Dim blnIsSMIMEEmail As Boolean

            ' Only the panel for the key's current send mode writes back. Fields belonging to
            ' other modes keep whatever the key already held, so hidden panels never overwrite
            ' data.
            With objProgramKey
                ' Program Key 情報部設定 (利用可能なメニューのみ)
                Select Case .WhatIsMySendMode
                    Case DataObjectV511s.Device.Common.CEnumDefine.SendModeType.Fax
                        ' --- START 2010/05/27
                        ctlFax.GUIToObject(.SendConfiguration.AddressInfo.FaxMode, .FaxConfiguration.FaxCommonMode)
                        ' --- E N D
                    Case DataObjectV511s.Device.Common.CEnumDefine.SendModeType.Smb
                        ctlSmb.GUIToObject(.SendConfiguration.AddressInfo.SmbMode)
                    Case DataObjectV511s.Device.Common.CEnumDefine.SendModeType.Ftp
                        ctlFtp.GUIToObject(.SendConfiguration.AddressInfo.FtpServerMode)
                    Case DataObjectV511s.Device.Common.CEnumDefine.SendModeType.Box
                        ctlBox.GUIToObject(.SendConfiguration.AddressInfo.BoxMode)
                    Case DataObjectV511s.Device.Common.CEnumDefine.SendModeType.Email
                        ' The flag is reset before the call and then stored as "Exist" or
                        ' "NoExist", which ObjectToGUI_AddressInfo tests when the key is shown
                        ' again.
                        blnIsSMIMEEmail = False
                        ctlEmail.GUIToObject(.SendConfiguration.AddressInfo.EmailMode _
                                        , .SendConfiguration.AddressInfo.SmimeSetting _
                                        , blnIsSMIMEEmail)
                        If blnIsSMIMEEmail Then
                            .SendConfiguration.AddressInfo.SmimeData = "Exist"
                        Else
                            .SendConfiguration.AddressInfo.SmimeData = "NoExist"
                        End If
                    Case DataObjectV511s.Device.Common.CEnumDefine.SendModeType.Ifax
                        ' The Ifax panel, like the Fax panel, also writes into FaxConfiguration
                        ' and not only into the address info.
                        ctlIfax.GUIToObject(.SendConfiguration.AddressInfo.IfaxMode, .FaxConfiguration.IfaxMode.Capability)
                    Case DataObjectV511s.Device.Common.CEnumDefine.SendModeType.GroupAbbr 'Abbr(Group)
                        ctlGroup.GUIToObject(.SendConfiguration.AddressInfo.GroupAbbrNo)
                    Case DataObjectV511s.Device.Common.CEnumDefine.SendModeType.Abbr
                        ctlAbbr.GUIToObject(.SendConfiguration.AddressInfo)
                    Case DataObjectV511s.Device.Common.CEnumDefine.SendModeType.SipFax
                        ctlSipFax.GUIToObject(.SendConfiguration.AddressInfo.SipFaxMode)
                    Case DataObjectV511s.Device.Common.CEnumDefine.SendModeType.IPAddressFax
                        ctlIpAddFax.GUIToObject(.SendConfiguration.AddressInfo.IPAddressFaxMode)
                    Case DataObjectV511s.Device.Common.CEnumDefine.SendModeType.WebDav
                        ctlWebDav.GUIToObject(.SendConfiguration.AddressInfo.WebDavMode)
                End Select
            End With
        End Sub
#End Region

#End Region

#Region " Form Event Functions "

#Region "各ボタンクリック時(OK/Cancel)"
        ''' <summary>
        ''' Okボタンクリック時
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
            ' Reads the panels into the key, then validates with the fourth argument True (the
            ' sub-dialog buttons pass False). It may ask for the fax number a second time, and
            ' only then sets DialogResult so the modal form closes.
            Dim blnCheck As Boolean
            Dim strMessage As String = ""

            'GUI情報をObjectに格納
            GUIToObject(myEditProgramKey)

            ' Whether the box panel's select-list radio button is checked reaches the validator as
            ' the string "True" or "False".
            If Not Utility.CProgramKey.Validator(myEditProgramKey, strMessage, ctlBox.rdoSelectList_Acs.Checked.ToString(), True, myDevDate, myParameterInfo.IsSupportPrefixSuffix(myDeviceInfo)) Then
                ' On failure the form stays open, and the key already holds the values read from
                ' the panels.
                SetFocusErrorControl(strMessage)
                Exit Sub
            End If

            ' オブジェクト情報をチェックし問題がなければ、フォームを閉じる。
            ' レジストリー情報0064対応
            blnCheck = False
            ' A second number entry is required only when the device flags twice-input
            ' registration and the mode is "SipFax" or "Fax". An Email key, for example, never
            ' triggers it.
            If myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Fax.FunctionInfo.IsInputTwiceRegistration Then
                If myEditProgramKey.SendConfiguration.AddressInfo.SendMode = "SipFax" Then
                    blnCheck = True
                ElseIf myEditProgramKey.SendConfiguration.AddressInfo.SendMode = "Fax" Then
                    blnCheck = True
                End If
            End If


            If blnCheck Then
                Dim phoneNumber As String

                ' The number to confirm comes from the SIP fax part or the regular fax part of the
                ' address info, matching the mode.
                If myEditProgramKey.SendConfiguration.AddressInfo.SendMode = "SipFax" Then
                    phoneNumber = myEditProgramKey.SendConfiguration.AddressInfo.SipFaxMode.PhoneNumber
                Else
                    phoneNumber = myEditProgramKey.SendConfiguration.AddressInfo.FaxMode.PhoneNumber
                End If

                Using FFaxNoInputTwice As New UserControl.FFaxNoInputTwice(phoneNumber, myParameterInfo, "/data/ABU2_addressEdit.html#Two ")
                ' Cancelling the confirmation leaves the form open without a result. The Using
                ' block disposes the dialog either way.
                If FFaxNoInputTwice.ShowDialog() = DialogResult.Cancel Then
                    Exit Sub
                End If
                End Using
            End If
            ' Setting DialogResult on a form shown with ShowDialog closes it and returns OK to the
            ' caller.
            Me.DialogResult = DialogResult.OK
        End Sub

        ''' <summary>
        ''' Cancelボタンクリック時
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
            ' Cancel does not read the panels. However, any earlier sub-dialog that returned OK
            ' has already replaced myEditProgramKey.
            Me.DialogResult = DialogResult.Cancel
        End Sub

#End Region

#Region "読込設定ボタンクリック(Program)"
        ''' <summary>
        ''' 読込設定ボタンクリック(Program)
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks>
        ''' </remarks>
        Private Sub btnScanSetting_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnScanSetting_AcsD.Click
            ' Validates before opening so the scan dialog starts from a checked key. The dialog
            ' works on copies, and on OK its key replaces the edited one and the scan label is
            ' redrawn.
            Dim FScanSetting As Detail.FScanSetting
            Dim strMessage As String = ""

            'GUI情報をObjectに格納
            GUIToObject(myEditProgramKey)

            If Not Utility.CProgramKey.Validator(myEditProgramKey, strMessage, ctlBox.rdoSelectList_Acs.Checked.ToString, False, myDevDate, myParameterInfo.IsSupportPrefixSuffix(myDeviceInfo)) Then
                SetFocusErrorControl(strMessage)
                Exit Sub
            End If

            Cursor = Cursors.WaitCursor
            ' The constructor receives one copy and EditProgramKey receives another, so changes
            ' inside the dialog never reach this form's key unless it returns OK.
            FScanSetting = New Detail.FScanSetting(Me, myParameterInfo, myDeviceInfo, myEditProgramKey.Copy)
            Cursor = Cursors.Default
            With FScanSetting
                .OriginalProgramKey = myOriginalProgramKey.Copy()
                .EditProgramKey = myEditProgramKey.Copy()
                ' Defaults are applied to the dialog's copy before it is shown, so a cancelled
                ' dialog leaves no default values in this form's key.
                DefaultSetting(.EditProgramKey, .OriginalProgramKey)


                If .ShowDialog = DialogResult.OK Then
                    'OK クリック

                    'データ(Object)の値を格納
                    myEditProgramKey = .EditProgramKey.Copy
                    ' GUIに設定
                    ObjectToGUI_ScanSetting(myEditProgramKey.EnableScanSetting)
                End If
            End With
            ' Disposed explicitly because a form shown with ShowDialog is not disposed when it
            ' closes.
            FScanSetting.Dispose()
            FScanSetting = Nothing
        End Sub

        'Originalsetting default
        Private Sub DefaultSetting(ByVal objEditProgramKey As DataObjectV511s.Device.Address.CProgramKey, _
                                   ByVal objOriginalProgramKey As DataObjectV511s.Device.Address.CProgramKey)
            ' Fills scan defaults in place on the passed key, but only when the key is not an
            ' entry and its scan setting is not enabled; otherwise the key is left unchanged.
            With objEditProgramKey
                If Not .IsEntry AndAlso Not .IsEnableScanSetting Then
                    .ScanConfiguration.OriginalImage.Type = "Text"
                    ' The Email group gets 200x100 dpi with Text, and the Scan group gets 300x300
                    ' dpi with TextPhoto. Any other group keeps its resolution and the "Text" type
                    ' set just above.
                    Select Case .WhatIsMySendGroup
                        Case DataObjectV511s.Device.Common.CEnumDefine.SendGroupType.Email
                            .ScanConfiguration.Resolution.Type = "Dpi200x100"
                            .ScanConfiguration.OriginalImage.Type = "Text"
                        Case DataObjectV511s.Device.Common.CEnumDefine.SendGroupType.Scan
                            .ScanConfiguration.Resolution.Type = "Dpi300x300"
                            .ScanConfiguration.OriginalImage.Type = "TextPhoto"
                    End Select
                    ' Orientation and size are set to fixed strings; for example, both dimensions
                    ' become "30".
                    .ScanConfiguration.OriginalOrientation.Direction = "Left"
                    .ScanConfiguration.OriginalSize.Dimension.X = "30"
                    .ScanConfiguration.OriginalSize.Dimension.Y = "30"
                    ' Every branch sets the file format to "Pdf". Only IP-address fax or SIP fax
                    ' keys for a model other than MediumSize also turn off auto color and force
                    ' "Black" mode.
                    If .WhatIsMySendMode = DataObjectV511s.Device.Common.CEnumDefine.SendModeType.IPAddressFax OrElse .WhatIsMySendMode = DataObjectV511s.Device.Common.CEnumDefine.SendModeType.SipFax Then
                        If .WhatIsMyTargetModel = DataObjectV511s.Device.Common.CEnumDefine.TargetModelType.MediumSize Then
                            .ScanConfiguration.FileFormat = "Pdf"
                        Else
                            .JobCommonConfiguration.ColorInfo.IsAutoInfo = False
                            .JobCommonConfiguration.ColorInfo.Mode = "Black"
                            .ScanConfiguration.FileFormat = "Pdf"
                        End If
                    Else
                        .ScanConfiguration.FileFormat = "Pdf"
                    End If
                End If
            End With
        End Sub
#End Region

#Region "通信設定ボタンクリック"
        ''' <summary>
        ''' 通信設定ボタンクリック
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub btnCommunicationSetting_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCommunicationSetting_AcsD.Click
            ' Uses the same validate, copy and replace-on-OK pattern as the scan button, but
            ' without DefaultSetting. On OK only the communication label is redrawn.
            Dim FCommunicationSetting As Detail.FCommunicationSetting
            Dim strMessage As String = ""

            'GUI情報をObjectに格納
            GUIToObject(myEditProgramKey)

            If Not Utility.CProgramKey.Validator(myEditProgramKey, strMessage, ctlBox.rdoSelectList_Acs.Checked.ToString, False, myDevDate, myParameterInfo.IsSupportPrefixSuffix(myDeviceInfo)) Then
                SetFocusErrorControl(strMessage)
                Exit Sub
            End If

            Cursor = Cursors.WaitCursor
            ' This constructor takes no key, so both keys reach the dialog only through the
            ' properties, as copies.
            FCommunicationSetting = New Detail.FCommunicationSetting(Me, myParameterInfo, myDeviceInfo)
            Cursor = Cursors.Default
            With FCommunicationSetting
                .OriginalProgramKey = myOriginalProgramKey.Copy()
                .EditProgramKey = myEditProgramKey.Copy()

                If .ShowDialog = DialogResult.OK Then
                    'OK クリック

                    'データ(Object)の値を格納
                    myEditProgramKey = .EditProgramKey.Copy
                    ' GUIに設定

                    ObjectToGUI_CommunicationSetting(myEditProgramKey.EnableCommunicationSetting)
                End If
            End With
            FCommunicationSetting.Dispose()
            FCommunicationSetting = Nothing
        End Sub
#End Region

#Region "送信モードセレクトボックス 値変更"
        ''' <summary>
        ''' 送信モードセレクトボックス 値変更
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub cmbSendMode_Leave(ByVal sender As Object, ByVal e As System.EventArgs)

        End Sub
#End Region

#Region "Form Load"
        ''' <summary>
        ''' Form Load
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub FSingleEdit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
            ' Order matters: ObjectToGUI sets mySendMode, which ChangeSendMode then uses to choose
            ' the visible panel.
            ObjectToGUI()

            ChangeSendMode(mySendMode)

            'タイトル設定
            Dim myTitle As String
            ' The title is the send mode name, plus "/model" for SipFax and IPAddressFax or
            ' "/group" for Abbr and GroupAbbr, appended in parentheses to the designer title. For
            ' example, an Abbr key gives "Title(ModeName/GroupName)".
            myTitle = myParameterInfo.GetSendModeNameProgramKey(myEditProgramKey.SendConfiguration.AddressInfo.SendMode, True)
            If myEditProgramKey.SendConfiguration.AddressInfo.SendMode = "SipFax" _
            OrElse myEditProgramKey.SendConfiguration.AddressInfo.SendMode = "IPAddressFax" Then
                myTitle &= "/" & myParameterInfo.GetTargetModelName(CType(myEditProgramKey.WhatIsMyTargetModel, DataObjectV511s.Device.Common.CEnumDefine.TargetModelType).ToString)
            End If
            If myEditProgramKey.SendConfiguration.AddressInfo.SendMode = "GroupAbbr" _
            OrElse myEditProgramKey.SendConfiguration.AddressInfo.SendMode = "Abbr" Then
                myTitle &= "/" & myParameterInfo.GetSendGroupName(CType(myEditProgramKey.WhatIsMySendGroup, DataObjectV511s.Device.Common.CEnumDefine.SendGroupType).ToString)
            End If
            Me.Text = Me.Text & "(" & myTitle & ")"

            '各画面ページ名の表示
            lblPageName.Text = ""
            ' The page name is shown only when the device defines keys per page and the key number
            ' is numeric; otherwise the label stays empty.
            If Not String.IsNullOrEmpty(myDeviceInfo.DeviceDataB02.Address.ProgramPageNameInf.ProgramKeyPerPage) AndAlso _
               Not String.IsNullOrEmpty(myEditProgramKey.KeyNo) AndAlso IsNumeric(myEditProgramKey.KeyNo) Then
                Dim KeyNo As Integer = 0
                Dim ProgramKeyPerPage As Integer = 0
                Dim PageNo As Integer = 0

                If Integer.TryParse(myEditProgramKey.KeyNo, KeyNo) AndAlso _
                    Integer.TryParse(myDeviceInfo.DeviceDataB02.Address.ProgramPageNameInf.ProgramKeyPerPage, ProgramKeyPerPage) AndAlso _
                    ProgramKeyPerPage > 0 Then

                    ' Key numbers count from 1 and pages from 0. With 10 keys per page, key 10
                    ' gives (10-1)\10 = 0 and key 11 gives 11\10 = 1. This equals
                    ' (KeyNo-1)\ProgramKeyPerPage for positive keys.
                    If (KeyNo Mod ProgramKeyPerPage) = 0 Then
                        PageNo = (KeyNo - 1) \ ProgramKeyPerPage
                    Else
                        PageNo = KeyNo \ ProgramKeyPerPage
                    End If

                    ' The name list is indexed directly by PageNo, so it needs an entry for every
                    ' page the key numbers reach.
                    lblPageName.Text = myDeviceInfo.DeviceDataB02.Address.ProgramPageNameInf.ProgramPageNameList(PageNo).Name
                End If
            End If


        End Sub
#End Region

#Region "変更したデータかを判断する(True:変更データ)"
        ''' <summary>
        ''' 変更したデータかを判断する(True:変更データ)
        ''' </summary>
        ''' <param name="strSendGroup"></param>
        ''' <param name="strSendMode"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function IsDataEdited(ByVal strSendGroup As String, ByVal strSendMode As String) As Boolean
            ' Compares what the panels would produce for a given group and mode against the device
            ' defaults for this key. Two separate copies are used, so this form's key is never
            ' changed.
            Dim myEditData As DataObjectV511s.Device.Address.CProgramKey = myEditProgramKey.Copy
            Dim myDefaultData As DataObjectV511s.Device.Address.CProgramKey = myEditProgramKey.Copy

            GUIToObject_Header(myEditData, txtName.Text, strSendGroup, strSendMode)
            GUIToObject_AddressInfo(myEditData)
            Utility.CProgramKey.SettingDefault(myDefaultData, myDeviceInfo)

            With myDefaultData
                ' Group and mode are copied from the edited data into the defaults, so they never
                ' count as a difference inside SendConfiguration.
                .SendConfiguration.SendGroup = myEditData.SendConfiguration.SendGroup
                .SendConfiguration.AddressInfo.SendMode = myEditData.SendConfiguration.AddressInfo.SendMode
            End With

            Dim blnIsDataEdited As Boolean = False
            ' The checks stop at the first differing part, in this order: scan flag, communication
            ' flag, job common, scan, send, fax. Only True or False is returned.
            If Not myEditData.IsEnableScanSetting.Equals(myDefaultData.IsEnableScanSetting) Then
                blnIsDataEdited = True
            ElseIf Not myEditData.IsEnableCommunicationSetting.Equals(myDefaultData.IsEnableCommunicationSetting) Then
                blnIsDataEdited = True
            ElseIf Not myEditData.JobCommonConfiguration.Equals(myDefaultData.JobCommonConfiguration) Then
                blnIsDataEdited = True
            ElseIf Not myEditData.ScanConfiguration.Equals(myDefaultData.ScanConfiguration) Then
                blnIsDataEdited = True
            ElseIf Not myEditData.SendConfiguration.Equals(myDefaultData.SendConfiguration) Then
                blnIsDataEdited = True
            ElseIf Not myEditData.FaxConfiguration.Equals(myDefaultData.FaxConfiguration) Then
                blnIsDataEdited = True
            End If

            Return blnIsDataEdited

        End Function
#End Region

#Region "送信モードによってパネルの表示を設定する"
        ''' <summary>
        ''' 送信モードによってパネルの表示を設定する
        ''' </summary>
        ''' <param name="strSendMode">送信モード</param>
        ''' <remarks></remarks>
        Private Sub ChangeSendMode(ByVal strSendMode As String)
            ' Single entry point for mode changes. It delegates to ChengePanelSetting, which also
            ' records the mode.
            ChengePanelSetting(strSendMode)
        End Sub
#End Region

#Region "画面パネル制御"
        ''' <summary>
        ''' 画面パネル制御
        ''' </summary>
        ''' <param name="strSendMode">送信モード</param>
        ''' <remarks></remarks>
        Private Sub ChengePanelSetting(ByVal strSendMode As String)
            '初期表示
            SetPanelVisible(ctlNoSetting, False)
            ' Hiding every panel first guarantees that at most one is visible. A mode not listed
            ' below leaves all of them hidden.
            SetPanelVisible(ctlFax, False)
            SetPanelVisible(ctlSmb, False)
            SetPanelVisible(ctlFtp, False)
            SetPanelVisible(ctlBox, False)
            SetPanelVisible(ctlEmail, False)
            SetPanelVisible(ctlIfax, False)
            SetPanelVisible(ctlGroup, False)
            SetPanelVisible(ctlAbbr, False)
            SetPanelVisible(ctlIpAddFax, False)
            SetPanelVisible(ctlSipFax, False)
            SetPanelVisible(ctlWebDav, False)

            ' "None" and the empty string both show the no-setting panel.
            Select Case strSendMode
                Case "None"
                    SetPanelVisible(ctlNoSetting, True)
                Case "Email"
                    SetPanelVisible(ctlEmail, True)
                Case "Ifax"
                    SetPanelVisible(ctlIfax, True)
                Case "Ftp"
                    SetPanelVisible(ctlFtp, True)
                Case "Smb"
                    SetPanelVisible(ctlSmb, True)
                Case "Box"
                    SetPanelVisible(ctlBox, True)
                Case "Fax"
                    SetPanelVisible(ctlFax, True)
                Case "Abbr"
                    SetPanelVisible(ctlAbbr, True)
                Case "GroupAbbr"
                    SetPanelVisible(ctlGroup, True)
                Case ""
                    SetPanelVisible(ctlNoSetting, True)
                Case "SipFax"
                    SetPanelVisible(ctlSipFax, True)
                Case "IPAddressFax"
                    SetPanelVisible(ctlIpAddFax, True)
                Case "WebDav"
                    SetPanelVisible(ctlWebDav, True)
            End Select

            ' Because the mode is recorded here, GUIToObject saves whatever mode was last shown.
            mySendMode = strSendMode

        End Sub
#End Region

#Region "送信グループ変更時のデータ設定を行う"
        ''' <summary>
        ''' Clears the send group on both keys and resets both to device defaults. It then redraws
        ''' the address panels and summary labels and shows the no-setting panel.
        ''' </summary>
        Private Sub ChangeSendGroup()
            Dim strName As String = ""
            Dim strSendGroup As String = ""

            ' ヘッダー部分取得
            strName = myEditProgramKey.Name
            myEditProgramKey.SendConfiguration.SendGroup = strSendGroup
            myOriginalProgramKey.SendConfiguration.SendGroup = strSendGroup

            ' データの初期化 = デフォルト値にする
            InitData()
            ' 初期化データの表示
            DispInitData()

            ChengePanelSetting("None")
        End Sub
#End Region

#Region "初期化データの設定"
        ''' <summary>
        ''' 初期化データの設定
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub InitData()
            ' データの初期化 = デフォルト値にする
            Utility.CProgramKey.SettingDefault(myEditProgramKey, myDeviceInfo)
            ' The original key is reset together with the edited one, so both start from the same
            ' device defaults.
            Utility.CProgramKey.SettingDefault(myOriginalProgramKey, myDeviceInfo)

        End Sub
#End Region

#Region "初期化データの表示"
        ''' <summary>
        ''' 初期化データの表示
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub DispInitData()
            ' 送信設定
            ObjectToGUI_AddressInfo()

            ' 読込設定
            ObjectToGUI_ScanSetting(myEditProgramKey.EnableScanSetting)
            ' Only the address panels and the two summary labels are redrawn; the name, number and
            ' refer label are left as they were.
            ObjectToGUI_CommunicationSetting(myEditProgramKey.EnableCommunicationSetting)

        End Sub
#End Region

#Region "Form KeyDown EventHandler"
        ''' <summary>
        ''' Form KeyDown EventHandler
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub FSingleEdit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
            ' Alt+F4 is routed through the Cancel button, so the form closes with a Cancel result,
            ' exactly as a Cancel click does.
            If e.Alt AndAlso e.KeyCode = System.Windows.Forms.Keys.F4 Then
                btnCancel.PerformClick()
            End If
        End Sub
#End Region

#Region "送信グループラジオボタン変更時"
        Private Sub rdoSendGroupScan_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
            ChangeSendGroup() ' 変更処理
        End Sub
#End Region

#Region "Help ボタンクリック時"
        Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
            ' The help anchor follows the first visible panel in this order. Panels without an
            ' anchor here (Ifax, Box, SIP fax, IP-address fax and the no-setting panel) fall
            ' through to the base page.
            If ctlFax.Visible Then
                HelpProvider1.SetHelpKeyword(Me, "data/ABU2_addressPEdit.html#fax")
            ElseIf ctlAbbr.Visible Then
                HelpProvider1.SetHelpKeyword(Me, "data/ABU2_addressPEdit.html#abbr")
            ElseIf ctlGroup.Visible Then
                HelpProvider1.SetHelpKeyword(Me, "data/ABU2_addressPEdit.html#grAbbr")
            ElseIf ctlEmail.Visible Then
                HelpProvider1.SetHelpKeyword(Me, "data/ABU2_addressPEdit.html#email")
            ElseIf ctlFtp.Visible Then
                HelpProvider1.SetHelpKeyword(Me, "data/ABU2_addressPEdit.html#ftp")
            ElseIf ctlSmb.Visible Then
                HelpProvider1.SetHelpKeyword(Me, "data/ABU2_addressPEdit.html#smb")
            ElseIf ctlWebDav.Visible Then
                HelpProvider1.SetHelpKeyword(Me, "data/ABU2_addressPEdit.html#WebDAV")
            Else
                HelpProvider1.SetHelpKeyword(Me, "data/ABU2_addressPEdit.html")
            End If
            Library.CFormUtility.DoShowHelp(Me, HelpProvider1)
        End Sub

        'Refer
        Private Sub btnReferenceSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReferenceSet.Click
            ' The dialog gets the key's current refer licence. On OK its result replaces the
            ' licence and the label is refreshed; Finally disposes the dialog even if showing it
            ' throws.
            Dim fSelectRefer As New UserControl.FSelectRefer(myDeviceInfo, _
                                                             myEditProgramKey.ReferLicence, _
                                                             myParameterInfo, _
                                                             "/data/ABU2_addressPEdit.html#DetailAddressReffer")
            Try
                With fSelectRefer
                    If .ShowDialog() = DialogResult.OK Then
                        myEditProgramKey.ReferLicence = fSelectRefer.ReferData
                        dispReffer()
                    End If
                End With
            Finally
                fSelectRefer.Dispose()
            End Try

        End Sub


        'GUIToObject_ReffeLicence
        Private Sub GUIToObject_ReferLicence(ByRef objProgramKey As DataObjectV511s.Device.Address.CProgramKey)

            ' When this is called from GUIToObject(myEditProgramKey), the source and target are
            ' the same key, so the licence is replaced by a copy of itself.
            objProgramKey.ReferLicence = myEditProgramKey.ReferLicence.Copy
        End Sub

        'ObjectToGUI_ReffeLicence
        Private Sub ObjectToGUI_ReferLicence(ByRef objProgramKey As DataObjectV511s.Device.Address.CProgramKey)
            Dim NewPermissionName As String = ""

            'Default
            If objProgramKey.ReferLicence.UseReferLicence = "" Then
                ' An empty UseReferLicence keeps the designer text of the refer label.
                Exit Sub
            End If

            dispReffer()

        End Sub
#End Region

#End Region

#End Region

    End Class

End Namespace
