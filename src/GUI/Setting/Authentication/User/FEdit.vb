' Edits the authentication settings of one user, or of several users at once, on a device. The
' caller builds the form with parameter and device data, then sets EditUserInfo, OriginalUserInfo,
' TrackInfoCollection, EditState, ListIndex and UserBoxCount before showing it, because the Load
' handler reads them all. Load copies the user object into the controls through ObjectToGUI. OK
' copies the controls back through GUIToObject, checks them with CUser.Validator and closes with
' DialogResult.OK. The finger-vein and card buttons run plugin dialogs and write the result
' straight into myEditUserInfo.UserAuthData. Card IDs pass through cardCheck against the device's
' user collection before they are stored, and myEditState carries the per-field states between the
' form and its caller.
Imports DRADEVIO.bt.Library.UserAuth
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Authentication.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Validater
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Authentication.Data

Namespace GUI.Setting.Authentication.User
''' <summary>
''' ユーザ登録／編集 の編集画面
''' </summary>
''' <remarks>
''' 新規の場合はインスタンス生成時（画面表示時）にオブジェクトをデータグリッドに追加する必要がある
''' 既存のときは生成時に反映し、Flagを不要に設定する必要がある
''' </remarks>
Partial Public Class FEdit
    Inherits Form

    ''' <summary>
    ''' Its values 0 to 3 are compared with a combo box SelectedIndex in IsVisibleEnabledData. Only
    ''' All (0) and TotalPrint (1) are tested by name, so every other index maps to "tonersave".
    ''' </summary>
    Private Enum SelectType
        All
        TotalPrint
        ColorPrint
        BwPrint
    End Enum

#Region "メンバー"
    ''' <summary>
    ''' Supplies the message box title, the help folder path and the icon image list used in
    ''' dispIcon.
    ''' </summary>
    Private myParameterInfo As CParameterInfo

    'デバイス情報
    Private myDeviceInfo As DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice

    ''' <summary>
    ''' Built once in myInit with the title from myParameterInfo, and used for every error message
    ''' on this form.
    ''' </summary>
    Private myMessageBox As CMessageBox

    'ユーザ情報
    Private myEditUserInfo As CUserInfo
    ''' <summary>
    ''' Passed to ctlLimit.SetData and ctlBoxLimit.SetData at Load as the reference settings, so it
    ''' has to be set before the form is shown.
    ''' </summary>
    Private myOriginalUserInfo As CUserInfo

    ''' <summary>
    ''' False means batch editing: the user name, box limit, finger-vein and IC tabs are hidden, and
    ''' the output permissions go through the tri-state ctlEnabled logic.
    ''' </summary>
    Private mySingleEdit As Boolean

    ''' <summary>
    ''' Only read at Load, where it fills cmbTrackName before the user's track is selected.
    ''' </summary>
    Private myTrackInfoCollection As CTrackInfoCollection

    ''' <summary>
    ''' Holds one state object per field; each SetData and GetData pair reads and updates it. myInit
    ''' creates a fresh instance, which the EditState setter can replace before Load.
    ''' </summary>
    Private myEditState As CUserEditState
    ''' <summary>
    ''' The edited user's position in the device user collection; Validator and IsCardIdDuplicate
    ''' take it so the user can be told apart from the others.
    ''' </summary>
    Private myListIndex As Integer

    'Frontの機能ボックスの個数
    Private myUserBoxCount As Integer

    ''' <summary>
    ''' C runtime floating-point control call, used only by arithmeticExceptionAvoid after a card
    ''' read.
    ''' </summary>
    <CLSCompliant(False)> _
    Public Declare Function _controlfp Lib "msvcr71.dll" (ByVal n As Integer, _
                                                        ByVal mask As Integer) As Integer
#End Region

    ''' <summary>
    ''' InitializeComponent must run before myInit, because myInit and InitControl set up the
    ''' designer controls. Several event handlers are wired here in code rather than with Handles
    ''' clauses.
    ''' </summary>
    Public Sub New(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice, ByVal _SingleEdit As Boolean)

        InitializeComponent()

        ' 初期化
        myInit(_ParameterInfo, _DeviceInfo, _SingleEdit)

        ' Load is wired after myInit, so ObjectToGUI only runs when the form is shown. Every
        ' property the caller sets has to be assigned between construction and Show.
        AddHandler MyBase.Load, AddressOf FEdit_Load
        AddHandler btnOK.Click, AddressOf btnOK_Click
        ' Both radio buttons share one handler, which reads the state of both, so either click
        ' leaves txtInput and btnICLoad consistent.
        AddHandler rdoICLoad_asc.Click, AddressOf rdoICInput_asc_Click
        AddHandler rdoICInput_asc.Click, AddressOf rdoICInput_asc_Click
        AddHandler txtInput.TextChanged, AddressOf txtInput_TextChanged
        AddHandler txtInput.Validated, AddressOf txtInput_Validated
    End Sub

    ''' <summary>
    ''' Setting the count immediately prepares ctlBoxLimit, which relies on myDeviceInfo from the
    ''' constructor. In batch mode or without an HDD nothing happens. If the property is never set,
    ''' Load uses 0 as the box count.
    ''' </summary>
    Public WriteOnly Property UserBoxCount() As Integer
        Set(ByVal value As Integer)
            myUserBoxCount = value

            InitBoxLimitSettingControl()
        End Set
    End Property

    ''' <summary>
    ''' 編集対象のユーザ情報を設定／取得
    ''' デリゲートにプロパティがある場合、Designerと折り合いが悪いのか落ちる
    ''' </summary>
    Public Property EditUserInfo() As CUserInfo
        Get
            ' Returns the same object that GUIToObject and the card and finger-vein handlers
            ' change in place. Data read from a card or finger is already in it even if the dialog
            ' is cancelled afterwards.
            Return myEditUserInfo
        End Get
        Set(ByVal value As CUserInfo)
            myEditUserInfo = value
        End Set
    End Property

    Public WriteOnly Property OriginalUserInfo() As CUserInfo
        Set(ByVal value As CUserInfo)
            ' Stored as given and only read at Load.
            myOriginalUserInfo = value
        End Set
    End Property

    Public WriteOnly Property TrackInfoCollection() As CTrackInfoCollection
        Set(ByVal value As CTrackInfoCollection)
            ' Stored as given and only read when ObjectToGUI fills the track combo.
            myTrackInfoCollection = value
        End Set
    End Property

    ''' <summary>
    ''' API呼出用
    ''' デリゲートにプロパティがある場合、Designerと折り合いが悪いのか落ちる
    ''' </summary>
    Public Property EditState() As CUserEditState
        Get
            ' After OK, the caller can read the per-field states that GUIToObject updated from
            ' here.
            Return myEditState
        End Get
        Set(ByVal value As CUserEditState)
            ' Replacing the state after Load has no effect on the controls already filled, because
            ' ObjectToGUI only runs once.
            myEditState = value
        End Set
    End Property

    Public WriteOnly Property ListIndex() As Integer
        Set(ByVal value As Integer)
            ' Stored as given for Validator and the duplicate-card check.
            myListIndex = value
        End Set
    End Property

#Region "メソッド"

    ''' <summary>
    ''' 初期化
    ''' </summary>
    Private Sub myInit(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice, ByVal _SingleEdit As Boolean)
        ' Everything stored here is used by InitControl a few lines later, so the order of these
        ' assignments matters.
        myParameterInfo = _ParameterInfo

        myDeviceInfo = _DeviceInfo
        mySingleEdit = _SingleEdit

        ' Needs myParameterInfo, so it comes after the assignment above.
        myMessageBox = New CMessageBox(myParameterInfo.MessageBoxTitle)

        'フォーム初期設定
        CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_600_440, _
                                        btnOK, btnCancel, Nothing, _
                                        ttpUserEdit, hlpUserEdit, _
                                        myParameterInfo.HelpFolderPath(), True, False, True)

        'コントロールの設定
        InitControl()

        ' Created after InitControl, because none of the control setup reads it. The caller's
        ' EditState setter may replace it before Load.
        myEditState = New CUserEditState()

        'txtDispUserNameは非表示か有効か無効なので初期設定されていない
        '位置関係を設定
        txtDispUserName.Top = txtName.Top
        ' Puts the read-only display-name box on top of txtName. VisibleServerName and the
        ' server-auth branch then show only one of the two in that spot.
        txtDispUserName.Left = txtName.Left
    End Sub

    ''' <summary>
    ''' コントロールの設定
    ''' </summary>
    Private Sub InitControl()

        ' The colon is appended once per form instance; the server-auth branch builds its own
        ' label text with a colon in the same way.
        lblServerName.Text = lblServerName.Text + ":"

        ' The name box is tied to lblUserName_Acs, while the password and mail boxes only get the
        ' shared required-mark label.
        txtName.InitControl(DefAuth_AuthUserSetting.UserName, _
                            PsaInputText.ControlType.TEXT_BOX, _
                            lblUserName_Acs, lblNecessary, ttpUserEdit)

        txtPassword.InitControl(DefAuth_AuthUserSetting.Password, _
                            PsaInputText.ControlType.PASSWORD_BOX, _
                            lblNecessary, ttpUserEdit)

        txtMailAddress.InitControl(DefAuth_AuthUserSetting.Address, _
                            PsaInputText.ControlType.TEXT_BOX, _
                            lblNecessary, ttpUserEdit)

        'キー：グループ名
        cmbTrackName.InitControl(ttpUserEdit)

        'キー：機能制限
        With tbFuncLimit
            'デフォルトのタブをクリア
            .TabPages.Clear()

            'チェックボックスリストとカウント上限値ボタンは共通
            .TabPages.Add(tabBasicInformation)
            ' The basic, enabled and counter-limit tabs are always present, and their add order
            ' fixes the tab order. The device-specific tabs that follow are appended after them.
            .TabPages.Add(tabEnabled)
            .TabPages.Add(tabCounterLimit)

            '指静脈情報（タブページを表示）-----------------------------------------
            If IsVisibleBioAuthDataSettingAU101() Then

                'グリッドに表示しているタブを追加
                .TabPages.Add(tabAu101)

            End If
            ' Both Au101 and Au102 need the device type to match, so at most one finger-vein tab
            ' is added.
            If IsVisibleBioAuthDataSettingAU102() Then
                'グリッドに表示しているタブを追加
                .TabPages.Add(tabAu102)
            End If
            '指静脈情報（タブページを表示）-----------------------------------------

            'ICカード情報（タブページを表示）-----------------------------------------
            If IsVisibleICAuthDataSetting() Then
                ' The IC tab appears only in single edit, without server authentication, and when
                ' the device method is "CardAuth". That excludes it whenever a finger-vein tab is
                ' present.
                .TabPages.Add(tabICAuth)
            End If

        End With
        'キー：カウンタ上限値
        ctlLimit.InitControl(DefAuth_AuthUserSetting, ttpUserEdit)

        'キー：参照許可設定
        ctlRefer.InitControl(DefAuth_AuthUserSetting, ttpUserEdit)
        ' The reference-permission control gets the device's group list and the edit mode, so it
        ' can behave differently for batch edits.
        ctlRefer.SetParameter(myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.ReferLicenceGroupList, mySingleEdit)

        ' Chooses the reader setup by the device authentication method string. Any other value
        ' skips both branches and leaves the load buttons as the designer set them.
        Select Case myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod

            ' Finger-vein devices enable each load button only if its plugin is installed.
            Case "BiometricAuth"

                '日立指静脈装置対応(列挙子でないボタンに対する処理）
                '指静脈認証データ処理の初期化
                Bio_InitGUI()

            ' The card flags are tested in a fixed order and the first true flag wins. A device
            ' with none of them set falls through to the generic IC card setup.
            Case "CardAuth"

                ''''''カード認証データ処理の初期化
                If myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.IsHid Then

                    HidCard_InitGUI()

                ElseIf myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.IsHidIClass Then

                    HidiClassCard_InitGUI()

                ElseIf myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.IsFcfGeneral Then

                    FcfCard_InitGUI()

                ElseIf myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.IsFcfCampus Then

                    FcfCampusCard_InitGUI()

                ElseIf myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.IsSsfc Then

                    SsfcCard_InitGUI()

                ElseIf myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.IsMifarePid Then

                    MifarePIDCard_InitGUI()

                ElseIf myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.IsLegicPid Then

                    LegicPIDCard_InitGUI()

                Else

                    ' Generic IC card: installation of CICCardPlugin alone decides whether reading
                    ' is possible.
                    IcCard_InitGUI()

                End If

        End Select
    End Sub

    ''' <summary>
    ''' Called from the UserBoxCount setter, so it runs once per assignment of the count.
    ''' </summary>
    Private Sub InitBoxLimitSettingControl()

        ' Uses the same visibility rule that ObjectToGUI and GUIToObject use for the box limit, so
        ' the control is only prepared when it is also filled and read.
        If IsVisibleBoxLimitSetting() = True Then
            'キー：ボックス上限値
            ctlBoxLimit.InitControl(DefAuth_AuthUserSetting, myUserBoxCount, ttpUserEdit)
        End If
    End Sub

    ''' <summary>
    ''' キャンセル
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>自己クリックイベント</remarks>
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        ' Assigning DialogResult closes the modal form. Nothing from the controls is copied back,
        ' but card data already written to myEditUserInfo stays.
        DialogResult = System.Windows.Forms.DialogResult.Cancel

    End Sub

    ''' <summary>
    ''' オブジェクト値をGUIに反映
    ''' </summary>
    Private Sub ObjectToGUI()

        ' The combo is filled first, so that SetData further down can select the user's track in
        ' it.
        cmbTrackName.InitCombo(myTrackInfoCollection)

        '参照系の項目は設定
        If mySingleEdit = True Then
            ' In batch mode txtName stays empty and hidden, and GUIToObject does not write
            ' UserName back.
            txtName.Text = myEditUserInfo.AuthUserSetting.UserName
        Else
            '一括編集の場合、ユーザ名は編集不能
            lblUserName_Acs.Visible = False
            txtName.Visible = False
        End If

        ' Every SetData call below takes the stored value and its state object from myEditState.
        ' GUIToObject reads them back through GetData with the same keys and states.
        With myEditUserInfo

            With .AuthUserSetting
                ' Filled in every mode, but only shown when VisibleServerName is set to True under
                ' server authentication.
                txtDispUserName.Text = .UserName
                txtServerName.Text = .ServerName

                ' SetData gets the state object as well as the value, so the control can show the
                ' state it keeps for this field.
                txtPassword.SetData(.Password, myEditState.PasswordText)

                txtMailAddress.SetData(.Address, myEditState.MailAddressText)

                'チェックリスト
                clbEnabled.BeginUpdate()

                'キー：即時単票処理-
                With .FunctionLimit
                    '機能制限（即時単票-------------------------------------------------------------
                    clbEnabled.SetData("ListColumn_CopyEnabled", .IsEnableCopy, myEditState.CopyEnabledCheck)
                    ' The string keys must match the ones used in GUIToObject, or a check box is
                    ' shown but never read back.
                    clbEnabled.SetData("ListColumn_ScanEnabled", .IsEnableScan, myEditState.ScanEnabledCheck)
                    clbEnabled.SetData("ListColumn_FaxEnabled", .IsEnableFaxSend, myEditState.FaxEnabledCheck)
                    clbEnabled.SetData("ListColumn_BoxEnabled", .IsEnableBox, myEditState.BoxEnabledCheck)
                    clbEnabled.SetData("ListColumn_PrintEnabled", .IsEnablePrint, myEditState.PrintEnabledCheck)

                End With

                'キー：プリンタ送信-
                clbEnabled.SetData("ListColumn_PrinterSendEnabled", .FunctionLimit.IsEnablePrintSend, myEditState.PrintSendEnabledCheck)

                'キー：Scan to USBの外部メモリ許可設定情報取得-
                clbEnabled.SetData("ListColumn_ScanToUSBSendEnabled", .FunctionLimit.IsEnableScanToUsb, myEditState.ScanToUSBEnabledCheck)

                'キー：手動入力-
                clbEnabled.SetData("ListColumn_ScanAddressManualInput", .FunctionLimit.IsEnableAddressManualInput, myEditState.AddressManualInputEnabledCheck)

                ' BeginUpdate and EndUpdate bracket all eight SetData calls so the list is redrawn
                ' only once.
                clbEnabled.EndUpdate()

                ' Fills the three output-permission combos. In single edit they follow the stored
                ' strings; in batch edit they follow the Equals flags of the three state combos.
                SetEnabledData(.ColorPrint.Print, .BwPrint.Print, .ColorSend.Send, myEditState.EnableColorPrint, myEditState.EnableBwPrint, myEditState.EnableColorSend)

                'キー：所属部門選択
                If CUser.IsVisibleTrackSetting(myDeviceInfo) = True Then
                    ' The track is shown only when the device uses track settings; otherwise the
                    ' combo is hidden and GUIToObject skips it as well.
                    cmbTrackName.SetData(.TrackName, myEditState.TrackCombo)
                Else
                    cmbTrackName.Visible = False
                End If

            End With

            'キー：カウンタ上限値
            ctlLimit.SetData(.AuthUserSetting, .AuthCounter, .IsExecuteCounterClear, myOriginalUserInfo.AuthUserSetting, myEditState.LimitSetting, .IsDisplayValue, myDeviceInfo.DeviceData.Authentication.AuthSetting.UserAndTrack)

            '一般ユーザの削除処理を追加
            If myEditUserInfo.EditFlag = EEditFlag.Delete OrElse myEditUserInfo.EditFlag = EEditFlag.Template Then
                'カウンタクリアの使用不可
                ctlLimit.chkClearCounter_Acs.Enabled = False
            End If

            'キー：Box Limit- カウンタ上限値
            If IsVisibleBoxLimitSetting() = True Then

                ' The box limit needs the original user's settings as well as the current box
                ' count, so both must already be set by Load.
                ctlBoxLimit.SetData(.AuthUserSetting, myOriginalUserInfo.AuthUserSetting, myEditState.BoxLimitSetting, myUserBoxCount)
            End If

            'キー：参照許可設定
            ctlRefer.SetData(.AuthUserSetting.ReferLicence, myEditState.ReferSetting)

            '指静脈情報処理-----------------------------------------
            If IsVisibleBioAuthDataSettingAU101() Then

                'オブジェクト値をGUIに反映
                ObjectToGUI_UserAuthData()

            End If
            ' Each of these conditions refreshes all finger-vein and IC controls together. The tab
            ' rules exclude each other, so at most one call runs.
            If IsVisibleBioAuthDataSettingAU102() Then
                'オブジェクト値をGUIに反映
                ObjectToGUI_UserAuthData()
            End If
            '指静脈情報処理-----------------------------------------

            ''''''ICカード情報処理-----------------------------------------
            If IsVisibleICAuthDataSetting() Then

                'オブジェクト値をGUIに反映
                ObjectToGUI_UserAuthData()

            End If

        End With

        'ユーザ認証方式がサーバー認証の場合
        If myParameterInfo.IsAuthTypeServer(myDeviceInfo) = True Then
            '入力エリアは非表示
            txtPassword.Visible = False

            'キー：ユーザー名
            If mySingleEdit = True Then
                ' Under server authentication the password is hidden. The server name and display
                ' name are shown only when a single user is edited.
                VisibleServerName = True
            Else
                VisibleServerName = False
            End If
            ' The label is renamed and txtName hidden, so the read-only txtDispUserName stands in
            ' the same place.
            lblUserName_Acs.Text = CResource.GetResource("ListColumn_UserName", "", "") + ":"
            txtName.Visible = False
        Else
            ' Without server authentication all three server-name controls stay hidden, in single
            ' and batch edit alike.
            VisibleServerName = False
        End If

        ' The form always opens on the basic tab, whichever tabs were added.
        tbFuncLimit.SelectedTab = tabBasicInformation
    End Sub

    ''' <summary>
    ''' Shows or hides the server label, server box and display-name box together, so they cannot
    ''' get out of step.
    ''' </summary>
    Private WriteOnly Property VisibleServerName As Boolean
        Set(ByVal value As Boolean)
            lblServerName.Visible = value
            txtServerName.Visible = value
            txtDispUserName.Visible = value
        End Set
    End Property

#End Region

#Region "OK・表示・格納"

    ''' <summary>
    ''' フォーム表示
    ''' </summary>
    Private Sub FEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'GUI表示
        ObjectToGUI()
    End Sub

    ''' <summary>
    ''' The form values are written into myEditUserInfo before validation, so a rejected OK leaves
    ''' the rejected input in the object while the dialog stays open.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Handed to Validator and then to SetFocusErrorControl as the message resource when
        ' validation fails.
        Dim strErrorResource As String = ""

        '入力編集情報の格納
        GUIToObject(myEditUserInfo)

        'チェック
        If Not Utility.CUser.Validator(myEditUserInfo, _
                                       myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security, _
                                       myDeviceInfo.DeviceData.Authentication.AuthSetting, _
                                       myListIndex, _
                                       myDeviceInfo.DeviceData.Authentication.UserCollection, _
                                       myDeviceInfo.DeviceData.Authentication.TrackCollection, _
                                       CUser.IsVisibleTrackSetting(myDeviceInfo), _
                                       strErrorResource, _
                                       myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting) Then
            ' On failure the form stays open with the bad field focused; DialogResult is left
            ' unset.
            SetFocusErrorControl(strErrorResource)
            Exit Sub
        End If

        ' Only reached when Validator accepts the object, which closes the dialog with OK.
        DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>
    ''' 格納処理
    ''' </summary>
    ''' <param name="objUserInfo">設定値格納用オブジェクト</param>
    Private Sub GUIToObject(ByVal objUserInfo As CUserInfo)

        ' Writes every control into objUserInfo and updates the matching myEditState entries at
        ' the same time. The order follows ObjectToGUI.
        With objUserInfo
            With .AuthUserSetting
                ' Server authentication shows the name read-only, so it is not taken back.
                If mySingleEdit = True AndAlso txtName.Visible Then
                    .UserName = txtName.Text
                End If
                'パスワード・メールアドレス
                txtPassword.GetData(.Password, myEditState.PasswordText)
                ' Under server authentication the password box is hidden but its value is still
                ' read back here.
                txtMailAddress.GetData(.Address, myEditState.MailAddressText)

                '機能制限
                With .FunctionLimit
                    ' Uses the same keys as ObjectToGUI, one GetData per function-limit flag.
                    clbEnabled.GetData("ListColumn_CopyEnabled", .IsEnableCopy, myEditState.CopyEnabledCheck)
                    clbEnabled.GetData("ListColumn_ScanEnabled", .IsEnableScan, myEditState.ScanEnabledCheck)
                    clbEnabled.GetData("ListColumn_FaxEnabled", .IsEnableFaxSend, myEditState.FaxEnabledCheck)
                    clbEnabled.GetData("ListColumn_BoxEnabled", .IsEnableBox, myEditState.BoxEnabledCheck)
                    clbEnabled.GetData("ListColumn_PrintEnabled", .IsEnablePrint, myEditState.PrintEnabledCheck)
                    clbEnabled.GetData("ListColumn_PrinterSendEnabled", .IsEnablePrintSend, myEditState.PrintSendEnabledCheck)
                    clbEnabled.GetData("ListColumn_ScanToUSBSendEnabled", .IsEnableScanToUsb, myEditState.ScanToUSBEnabledCheck)
                    clbEnabled.GetData("ListColumn_ScanAddressManualInput", .IsEnableAddressManualInput, myEditState.AddressManualInputEnabledCheck)
                End With

                '出力許可
                If mySingleEdit Then
                    ' Each combo index becomes a string through IsVisibleEnabledData: 0 gives
                    ' "True", 1 gives "False", and 2 or any other index, including -1 when nothing
                    ' is selected, gives "tonersave".
                    .ColorPrint.Print = IsVisibleEnabledData(cmbEnableColorPrint.SelectedIndex)
                    .BwPrint.Print = IsVisibleEnabledData(cmbEnableMonoPrint.SelectedIndex)
                    .ColorSend.Send = IsVisibleEnabledData(cmbEnableColorSend.SelectedIndex)
                Else
                    ' In batch edit the strings and the three state combos come from
                    ' GetEnabledData, which depends on whether ctlEnabled is checked.
                    GetEnabledData(.ColorPrint.Print, .BwPrint.Print, .ColorSend.Send, myEditState.EnableColorPrint, myEditState.EnableBwPrint, myEditState.EnableColorSend)
                End If

                '所属部門
                If CUser.IsVisibleTrackSetting(myDeviceInfo) = True Then
                    ' Skipped when the device has no track setting, so the stored TrackName is
                    ' left unchanged.
                    cmbTrackName.GetData(.TrackName, myEditState.TrackCombo)
                End If
            End With

            'カウンタ上限値設定
            ctlLimit.GetData(.AuthUserSetting, .IsExecuteCounterClear, myEditState.LimitSetting)

            'ボックス上限値設定
            If IsVisibleBoxLimitSetting() Then
                ' Same rule as in ObjectToGUI, so the box limit is only read when it was filled.
                ctlBoxLimit.GetData(.AuthUserSetting, myEditState.BoxLimitSetting)
            End If

            '参照許可設定
            ctlRefer.GetData(.AuthUserSetting.ReferLicence, myEditState.ReferSetting)
        End With

        '一括編集の場合、チェックボックスのチェック状態を変更
        If mySingleEdit = False Then
            ' Runs after all values are read, so ctlLimit can mark its check boxes from the final
            ' AuthUserSetting.
            ctlLimit.CheckIndeterminate(objUserInfo.AuthUserSetting)
        End If

    End Sub

    ''' <summary>
    ''' 条件NGの設定コントロールに対するフォーカスと、エラーメッセージの表示
    ''' The control to focus is chosen from Define.Validater.ErrorItem_AUTH_USER_SETTING; the
    ''' resource only selects the message text.
    ''' </summary>
    Private Sub SetFocusErrorControl(ByVal strErrorResource As String)

        ' The tab is switched before Focus, because a control on a tab page that is not selected
        ' cannot take focus. The box-limit case leaves the selected tab as it is.
        Select Case Define.Validater.ErrorItem_AUTH_USER_SETTING
            Case Define.Constant.Fixed.AUTH_USER_SETTING.UserName
                tbFuncLimit.SelectedTab = tabBasicInformation
                txtName.Focus()
            Case Define.Constant.Fixed.AUTH_USER_SETTING.Password
                tbFuncLimit.SelectedTab = tabBasicInformation
                txtPassword.Focus()
            Case Define.Constant.Fixed.AUTH_USER_SETTING.Address
                tbFuncLimit.SelectedTab = tabBasicInformation
                txtMailAddress.Focus()
            Case Define.Constant.Fixed.AUTH_USER_SETTING.TrackID, Define.Constant.Fixed.AUTH_USER_SETTING.TrackName
                tbFuncLimit.SelectedTab = tabBasicInformation
                cmbTrackName.Focus()
            Case Define.Constant.Fixed.AUTH_USER_SETTING.TotalPrint_LimitOn
                tbFuncLimit.SelectedTab = tabCounterLimit
                ctlLimit.ControlTotalSetting.SetFocusDoSetting()
            Case Define.Constant.Fixed.AUTH_USER_SETTING.TotalPrint_Limit
                tbFuncLimit.SelectedTab = tabCounterLimit
                ctlLimit.ControlTotalSetting.SetFocusLimitValue()
            Case Define.Constant.Fixed.AUTH_USER_SETTING.ColorPrint_LimitOn
                tbFuncLimit.SelectedTab = tabCounterLimit
                ctlLimit.ControlColorSetting.SetFocusDoSetting()
            Case Define.Constant.Fixed.AUTH_USER_SETTING.ColorPrint_Limit
                tbFuncLimit.SelectedTab = tabCounterLimit
                ctlLimit.ControlColorSetting.SetFocusLimitValue()
            Case Define.Constant.Fixed.AUTH_USER_SETTING.BwPrint_LimitOn
                tbFuncLimit.SelectedTab = tabCounterLimit
                ctlLimit.ControlBwSetting.SetFocusDoSetting()
            Case Define.Constant.Fixed.AUTH_USER_SETTING.BwPrint_Limit
                tbFuncLimit.SelectedTab = tabCounterLimit
                ctlLimit.ControlBwSetting.SetFocusLimitValue()
            Case Define.Constant.Fixed.AUTH_USER_SETTING.BoxNumberLimit_LimitOn, Define.Constant.Fixed.AUTH_USER_SETTING.BoxNumberLimit_Limit
                ctlBoxLimit.ControlBoxSetting.SetFocusLimitValue()
            Case Define.Constant.Fixed.AUTH_USER_SETTING.IcCard_ID_Input_Error
                ' The IC tab is switched to only if it exists; txtInput is focused in either case.
                If tbFuncLimit.TabPages.Contains(tabICAuth) Then tbFuncLimit.SelectedTab = tabICAuth
                txtInput.Focus()
        End Select

        ' The message appears after the focus move, using the format pattern that Define.Validater
        ' holds.
        myMessageBox.ShowErrorMsgBackDetail(strErrorResource, Define.Validater.ErrorFormatPatternValue)

    End Sub

    ''' <summary>
    ''' Shows the user's finger-vein or card data: registered or not, the card ID and type, and
    ''' which of reading and typing in is chosen.
    ''' </summary>
    Private Sub ObjectToGUI_UserAuthData()
        ' Registered means that AuthData is neither null nor empty. One label text is computed
        ' from that and shared by both finger-vein tabs and the IC tab.
        With myEditUserInfo.UserAuthData
            Dim blnRegistered As Boolean = Not String.IsNullOrEmpty(.AuthData)
            Dim strState As String = CResource.GetResource(If(blnRegistered, "EditMode_Registered", "EditMode_Unregistered"), "", "")

            '指静脈
            lblLoadResultAu101.Text = strState
            lblLoadResultAu102.Text = strState
            ' Delete is possible only when data exists. For example, an empty AuthData disables
            ' all three delete buttons.
            btnDeleteAu101.Enabled = blnRegistered
            btnDeleteAu102.Enabled = blnRegistered

            'ICカード
            lblICLoadResult.Text = strState
            ' The card ID box always mirrors AuthData, even on devices where it is hidden.
            txtCardID.Text = .AuthData
            btnICDelete.Enabled = blnRegistered
            ' Takes the card type from DeviceDataB02. Types other than the three listed leave the
            ' label text unchanged.
            Select Case myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType
                Case "Felica"
                    lblICTypeResult.Text = CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult1", "", "")
                Case "Mifare"
                    lblICTypeResult.Text = CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult2", "", "")
                Case "Hid"
                    lblICTypeResult.Text = CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult3", "", "")
            End Select
            ' Reading from the reader is the default. If the input radio button is not checked,
            ' the load radio button is checked, and txtInput is enabled only in input mode.
            If Not rdoICInput_asc.Checked Then rdoICLoad_asc.Checked = True
            txtInput.Enabled = rdoICInput_asc.Checked
        End With
    End Sub

    ''' <summary>
    ''' Reading from the reader or typing the ID in: only the chosen way is usable.
    ''' </summary>
    Private Sub rdoICInput_asc_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' btnICLoad is enabled only in read mode and only when IsInstalledAuthPlugin finds the
        ' plugin for the device's card kind.
        txtInput.Enabled = rdoICInput_asc.Checked
        ' IsInstalledAuthPlugin only tells HID, iClass and the generic IC plugin apart, so other
        ' card kinds are judged by the generic plugin here.
        btnICLoad.Enabled = rdoICLoad_asc.Checked AndAlso IsInstalledAuthPlugin()
    End Sub

    ''' <summary>A typed ID replaces the card data once it is left (Validated).</summary>
    Private Sub txtInput_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Only the display changes; the user object is updated in txtInput_Validated.
        txtCardID.Text = txtInput.Text
    End Sub

    ''' <summary>
    ''' The typed ID becomes the user's card data with the device's method and card type; an ID
    ''' another user holds is refused.
    ''' </summary>
    Private Sub txtInput_Validated(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Leaving the box with the stored ID unchanged does nothing. If cardCheck refuses the
        ' typed ID, the box reverts to the stored value. For example, typing an ID that cardCheck
        ' refuses shows an error and restores the old ID.
        If txtInput.Text = myEditUserInfo.UserAuthData.AuthData Then Return
        If cardCheck(txtInput.Text) = False Then
            txtInput.Text = myEditUserInfo.UserAuthData.AuthData
            Return
        End If
        With myEditUserInfo.UserAuthData
            ' The method and card type are taken from DeviceDataB02, as in the card-reader path,
            ' so typed and read IDs are stored the same way.
            .AuthData = txtInput.Text
            .DeviceAuthMethod = myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod
            .CardType = myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType
        End With
        ' Refreshes the registered label, the delete button and txtCardID from the new AuthData.
        ObjectToGUI_UserAuthData()
    End Sub

#End Region

#Region "   ショートカットキー "

    Private Sub FEdit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Alt+F4 is routed through the cancel button, so closing that way still sets DialogResult
        ' to Cancel.
        If e.Alt AndAlso e.KeyCode = Keys.F4 Then   'Alt + F4

            btnCancel.PerformClick()

        End If
    End Sub
#End Region

#Region "ヘルプ"
    Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
        ' Opens the help for this form through the help provider that was set up in myInit.
        CFormUtility.DoShowHelp(Me, hlpUserEdit)
    End Sub
#End Region

    ''' <summary>
    ''' Fills the three permission combos from CUser's lists, then picks an index by comparing the
    ''' stored strings case-insensitively. "false" gives 1 and "tonersave" gives 2; any other value
    ''' leaves the index as SetComboBoxItem set it. Colour send only knows "false".
    ''' </summary>
    Private Sub ObjectToGUI_EnabledData()

        CFormUtility.SetComboBoxItem(cmbEnableColorPrint, CUser.GetPrintItemList())
        CFormUtility.SetComboBoxItem(cmbEnableMonoPrint, CUser.GetPrintItemListK())
        CFormUtility.SetComboBoxItem(cmbEnableColorSend, CUser.GetSendItemList())

        ' Hidden here by default; SetEnabledData shows it again in batch edit when a combo holds a
        ' differing value.
        ctlEnabled.Visible = False

        With myEditUserInfo.AuthUserSetting
            If .ColorPrint.Print.ToLower = "false" Then
                cmbEnableColorPrint.SelectedIndex = 1
            ElseIf .ColorPrint.Print.ToLower = "tonersave" Then
                cmbEnableColorPrint.SelectedIndex = 2
            End If
            If .BwPrint.Print.ToLower = "false" Then
                cmbEnableMonoPrint.SelectedIndex = 1
            ElseIf .BwPrint.Print.ToLower = "tonersave" Then
                cmbEnableMonoPrint.SelectedIndex = 2
            End If
            If .ColorSend.Send.ToLower = "false" Then
                cmbEnableColorSend.SelectedIndex = 1
            End If
        End With
    End Sub

    ''' <summary>
    ''' The reverse of ObjectToGUI_EnabledData: index 0 gives "True", 1 gives "False", and
    ''' everything else gives "tonersave".
    ''' </summary>
    Private Function IsVisibleEnabledData(ByVal index As Integer) As String
        If SelectType.All = index Then
            Return "True"
        ElseIf SelectType.TotalPrint = index Then
            Return "False"
        Else
            Return "tonersave"
        End If
    End Function

    Private Sub ctlEnabled_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctlEnabled.CheckedChanged
        ' The check box gates all three combos together. Setting Checked in code also raises this
        ' handler.
        cmbEnableColorPrint.Enabled = ctlEnabled.Checked
        cmbEnableMonoPrint.Enabled = ctlEnabled.Checked
        cmbEnableColorSend.Enabled = ctlEnabled.Checked
    End Sub

    '出力許可の設定
    Public Sub SetEnabledData(ByVal strPcData As String, ByVal strPbData As String, ByVal strScData As String, _
                              ByVal objPcComboBox As Parameter.CComboBox, ByVal objPbComboBox As Parameter.CComboBox, ByVal objCsComboBox As Parameter.CComboBox)

        ' The combos are always refilled from myEditUserInfo first, so single edit ends here with
        ' the stored values selected.
        ObjectToGUI_EnabledData()

        ctlEnabled.Visible = False

        If mySingleEdit = False Then
            ''カラー(O)の設定
            Dim bDisable As Boolean = False
            ' In batch edit each combo is handled on its own. When its state's Equals is True, the
            ' shared value is selected; if that value is not in the list, it is shown as plain
            ' text.
            If objPcComboBox.Equals = True Then
                With cmbEnableColorPrint
                    .SelectedValue = strPcData
                    If .SelectedValue Is Nothing Then
                        .Text = strPcData
                    End If
                    .Enabled = True
                End With
            Else
                ' When Equals is False the combo is blanked and disabled, and bDisable records
                ' that at least one of the three combos differs.
                With cmbEnableColorPrint
                    .SelectedValue = ""
                    If .SelectedValue Is Nothing Then
                        .Text = ""
                    End If
                    .Enabled = False
                End With
                bDisable = True
            End If

            If objPbComboBox.Equals = True Then
                With cmbEnableMonoPrint
                    .SelectedValue = strPbData
                    If .SelectedValue Is Nothing Then
                        .Text = strPbData
                    End If
                    .Enabled = True
                End With
            Else
                With cmbEnableMonoPrint
                    .SelectedValue = ""
                    If .SelectedValue Is Nothing Then
                        .Text = ""
                    End If
                    .Enabled = False
                End With
                bDisable = True
            End If


            If objCsComboBox.Equals = True Then
                With cmbEnableColorSend
                    .SelectedValue = strScData
                    If .SelectedValue Is Nothing Then
                        .Text = strScData
                    End If
                    .Enabled = True
                End With
            Else
                With cmbEnableColorSend
                    .SelectedValue = ""
                    If .SelectedValue Is Nothing Then
                        .Text = ""
                    End If
                    .Enabled = False
                End With
                bDisable = True
            End If

            ' ctlEnabled is shown only when a combo was blanked. In that case it starts unchecked
            ' and all three combos are disabled until the user checks it.
            With ctlEnabled
                .Visible = bDisable
                .CheckState = CheckState.Unchecked
                If bDisable = True Then
                    .Checked = False
                    cmbEnableColorPrint.Enabled = False
                    cmbEnableMonoPrint.Enabled = False
                    cmbEnableColorSend.Enabled = False
                Else
                    ' Checked = True raises ctlEnabled_CheckedChanged, which enables the combos.
                    ' GetEnabledData then reads them, even though the check box is hidden.
                    .Checked = True
                End If
            End With
        End If

    End Sub

    Public Sub GetEnabledData(ByRef strPcData As String,
                              ByRef strPbData As String,
                              ByRef strScData As String,
                              ByRef objPcComboBox As Parameter.CComboBox,
                              ByRef objPbComboBox As Parameter.CComboBox,
                              ByRef objCsComboBox As Parameter.CComboBox)

        ' When checked, each combo's SelectedValue is taken, with "True" used if nothing is
        ' selected, and all three states become Equals True and Checked.
        If ctlEnabled.Checked = True Then
            With cmbEnableColorPrint
                strPcData = .SelectedValue
                If strPcData Is Nothing Then
                    strPcData = "True"
                End If
            End With
            With cmbEnableMonoPrint
                strPbData = .SelectedValue
                If strPbData Is Nothing Then
                    strPbData = "True"
                End If
            End With
            With cmbEnableColorSend
                strScData = .SelectedValue
                If strScData Is Nothing Then
                    strScData = "True"
                End If
            End With
            objPcComboBox.Equals = True
            objPcComboBox.CheckState = CheckState.Checked

            objPbComboBox.Equals = True
            objPbComboBox.CheckState = CheckState.Checked

            objCsComboBox.Equals = True
            objCsComboBox.CheckState = CheckState.Checked
        Else
            ' When unchecked, all three strings are emptied and Equals is set to False, so none of
            ' the permission values count as common to the edited users.
            strPcData = ""
            strPbData = ""
            strScData = ""

            objPcComboBox.Equals = False
            objPbComboBox.Equals = False
            objCsComboBox.Equals = False
        End If
    End Sub

    ''' <summary>
    ''' The box limit exists only when a single user is edited and the device reports an installed
    ''' HDD.
    ''' </summary>
    Private Function IsVisibleBoxLimitSetting() As Boolean
        If mySingleEdit = False Then
            Return False
        End If

        Return myDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled
    End Function

    ''' <summary>
    ''' All four conditions must hold: single edit, no server authentication, the "BiometricAuth"
    ''' method and device type "Au101".
    ''' </summary>
    Private Function IsVisibleBioAuthDataSettingAU101() As Boolean
        If mySingleEdit = False Then
            Return False
        End If

        If myDeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.IsAuthTypeServer() Then
            Return False
        End If

        If myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod <> "BiometricAuth" Then
            Return False
        End If

        If myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType <> "Au101" Then
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Same as the Au101 check except for the device type "Au102"; the two can never both be true.
    ''' </summary>
    Private Function IsVisibleBioAuthDataSettingAU102() As Boolean
        If mySingleEdit = False Then
            Return False
        End If

        If myDeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.IsAuthTypeServer() Then
            Return False
        End If

        If myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod <> "BiometricAuth" Then
            Return False
        End If

        If myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType <> "Au102" Then
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Like the finger-vein checks, but it requires the "CardAuth" method and does not look at a
    ''' device type.
    ''' </summary>
    Private Function IsVisibleICAuthDataSetting() As Boolean
        If mySingleEdit = False Then
            Return False
        End If

        If myDeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.IsAuthTypeServer() Then
            Return False
        End If

        If myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod <> "CardAuth" Then
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Each finger-vein plugin is created only to ask whether it is installed, and that answer
    ''' enables its load button.
    ''' </summary>
    Private Sub Bio_InitGUI()

        'Au101 の制限をかけるため
        Dim usrplg As CBiometricPlugin = New CBiometricPlugin

        'Au102 の制限をかけるため
        Dim usrplg2 As CBiometricPlugin2 = New CBiometricPlugin2

        btnLoadAu101.Enabled = usrplg.IsInstalled()
        btnLoadAu102.Enabled = usrplg2.IsInstalled()
    End Sub

    ''' <summary>
    ''' The whole form is copied into myEditUserInfo and validated first. An invalid form focuses
    ''' the bad field and the reader is never opened.
    ''' </summary>
    Private Sub btnLoadAu101_Click(sender As Object, e As EventArgs) Handles btnLoadAu101.Click
        Dim errTarget As String = ""
        GUIToObject(myEditUserInfo)
        If Not Utility.CUser.Validator(myEditUserInfo, _
                                       myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security, _
                                       myDeviceInfo.DeviceData.Authentication.AuthSetting, _
                                       myListIndex, _
                                       myDeviceInfo.DeviceData.Authentication.UserCollection, _
                                       myDeviceInfo.DeviceData.Authentication.TrackCollection, _
                                        CUser.IsVisibleTrackSetting(myDeviceInfo), _
                                       errTarget, _
                                       myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting) Then
            '入力制限エラー
            SetFocusErrorControl(errTarget)
            Exit Sub
        End If

        ' The plugin receives its input and returns its output through one Hashtable assigned to
        ' AuthData.
        Dim usrplg As CBiometricPlugin = New CBiometricPlugin

        'オブジェクトの作成
        Dim hls As Hashtable = New Hashtable
        Dim scl As System.Collections.Specialized.StringCollection = New System.Collections.Specialized.StringCollection

        Dim tmp_data As String

        'DAへ登録されている指静脈データの収集
        For i = 0 To myDeviceInfo.DeviceData.Authentication.UserCollection.Count - 1 Step 1
            tmp_data = myDeviceInfo.DeviceData.Authentication.UserCollection(i).UserAuthData.AuthData

            If tmp_data Is Nothing OrElse "".Equals(tmp_data) Then
            ElseIf myDeviceInfo.DeviceData.Authentication.UserCollection(i).IsDeleted Then
                '削除されるデータ
            Else
                scl.Add(tmp_data)
            End If
        Next

        '今編集中のユーザーデータもコレクションの中に含まれているので、
        'その中に存在する分だけの処理になる
        hls("UserName") = myEditUserInfo.AuthUserSetting.UserName
        ' A numeric device security level is converted to an integer; anything else falls back to
        ' 3. For example, "5" gives 5 and "" gives 3.
        If IsNumeric(myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel) Then
            hls("SecurityLevel") = Convert.ToInt32(myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel)
        Else
            hls("SecurityLevel") = CType(3, Integer) 'とりま中ぐらいで
        End If

        ' The keys set here are the plugin's inputs; Result starts as False and stays False unless
        ' the plugin changes it.
        hls("TemplateList") = scl
        hls("Result") = False
        hls("CpuType") = CInt(0)         'Dummy
        hls("IV") = CStr("")             'Dummy
        usrplg.AuthData = hls

        ' Nothing is stored unless the dialog returns True and the plugin also sets Result to
        ' True.
        If usrplg.ShowDialog(Me) = True Then
            '成功パターン

            hls = usrplg.AuthData
            If Convert.ToBoolean(hls("Result")) = True Then
                'データ取得
                myEditUserInfo.UserAuthData.AuthData = Convert.ToString(hls("UserTemplate"))
                myEditUserInfo.UserAuthData.DeviceAuthMethod = "BiometricAuth"

                'オブジェクト値をGUIに反映
                ObjectToGUI_UserAuthData()

            End If
        Else
            '結果表示
            '成功/失敗どちらもある
            '　失敗の場合はUIで表示する
        End If

    End Sub

    ''' <summary>
    ''' Same sequence as btnLoadAu101_Click, but with CBiometricPlugin2.
    ''' </summary>
    Private Sub btnLoadAu102_Click(sender As Object, e As EventArgs) Handles btnLoadAu102.Click
        Dim errTarget As String = ""
        GUIToObject(myEditUserInfo)

        If Not Utility.CUser.Validator(myEditUserInfo, _
                                       myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security, _
                                       myDeviceInfo.DeviceData.Authentication.AuthSetting, _
                                       myListIndex, _
                                       myDeviceInfo.DeviceData.Authentication.UserCollection, _
                                       myDeviceInfo.DeviceData.Authentication.TrackCollection, _
                                        CUser.IsVisibleTrackSetting(myDeviceInfo), _
                                       errTarget, myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting) Then
            '入力制限エラー
            SetFocusErrorControl(errTarget)
            Exit Sub
        End If

        ' The second finger-vein plugin is used with the same Hashtable contract as the first one.
        Dim usrplg As CBiometricPlugin2 = New CBiometricPlugin2

        'オブジェクトの作成
        Dim hls As Hashtable = New Hashtable
        Dim scl As System.Collections.Specialized.StringCollection = New System.Collections.Specialized.StringCollection

        Dim tmp_data As String

        'DAへ登録されている指静脈データの収集
        For i = 0 To myDeviceInfo.DeviceData.Authentication.UserCollection.Count - 1 Step 1
            tmp_data = myDeviceInfo.DeviceData.Authentication.UserCollection(i).UserAuthData.AuthData

            If tmp_data Is Nothing OrElse "".Equals(tmp_data) Then
            ElseIf myDeviceInfo.DeviceData.Authentication.UserCollection(i).IsDeleted Then
                '削除されるデータ
            Else
                scl.Add(tmp_data)
            End If
        Next

        '今編集中のユーザーデータもコレクションの中に含まれているので、
        'その中に存在する分だけの処理になる
        hls("UserName") = myEditUserInfo.AuthUserSetting.UserName
        ' Same fallback as for Au101: a non-numeric security level becomes 3.
        If IsNumeric(myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel) Then
            hls("SecurityLevel") = Convert.ToInt32(myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.SecurityLevel)
        Else
            hls("SecurityLevel") = CType(3, Integer) 'とりま中ぐらいで
        End If
        hls("TemplateList") = scl
        hls("Result") = False
        hls("CpuType") = CInt(0)         'Dummy
        hls("IV") = CStr("")             'Dummy
        usrplg.AuthData = hls

        ' A False result from the dialog leaves myEditUserInfo unchanged.
        If usrplg.ShowDialog(Me) = True Then
            '成功パターン

            hls = usrplg.AuthData
            If Convert.ToBoolean(hls("Result")) = True Then
                'データ取得
                myEditUserInfo.UserAuthData.AuthData = Convert.ToString(hls("UserTemplate"))
                ' Marked as "BiometricAuth" whatever the device method string is.
                myEditUserInfo.UserAuthData.DeviceAuthMethod = "BiometricAuth"

                'オブジェクト値をGUIに反映
                ObjectToGUI_UserAuthData()

            End If
        Else
            '結果表示
            '成功/失敗どちらもある
            '　失敗の場合はUIで表示する
        End If
    End Sub

    ''' <summary>
    ''' One handler serves both delete buttons. It clears size, data and method, but not CardType.
    ''' </summary>
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDeleteAu101.Click, btnDeleteAu102.Click
        myEditUserInfo.UserAuthData.AuthDataSize = "0"
        myEditUserInfo.UserAuthData.AuthData = ""
        myEditUserInfo.UserAuthData.DeviceAuthMethod = ""

        'オブジェクト値をGUIに反映
        ObjectToGUI_UserAuthData()
    End Sub


    ''共通処理-----------------------------------------
    Private Sub IcCard_InitGUI()
        ' The generic IC setup hides the card ID box; only the plugin's installation state decides
        ' whether reading is possible.
        Dim plg As CICCardPlugin = New CICCardPlugin()
        btnICLoad.Enabled = plg.IsInstalled()
        txtCardID.Visible = False
    End Sub

    ''' <summary>
    ''' Called only when IsFcfGeneral is true, so the inner check always passes and typed input is
    ''' removed entirely.
    ''' </summary>
    Private Sub FcfCard_InitGUI()
        Dim plg As CFcfGenericCardPlugin = New CFcfGenericCardPlugin()
        btnICLoad.Enabled = plg.IsInstalled()
        If myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.IsFcfGeneral Then
            rdoICInput_asc.Enabled = False
            rdoICInput_asc.Visible = False
            txtInput.Visible = False
            lblDecade.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for campus cards: the plugin enables reading and the typed-input controls are
    ''' hidden.
    ''' </summary>
    Private Sub FcfCampusCard_InitGUI()
        Dim plg As CFcfCampusCardPlugin = New CFcfCampusCardPlugin()
        btnICLoad.Enabled = plg.IsInstalled()
        If myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.IsFcfCampus Then
            rdoICInput_asc.Enabled = False
            rdoICInput_asc.Visible = False
            txtInput.Visible = False
            lblDecade.Visible = False
        End If
    End Sub


    '共通処理-----------------------------------------
    Private Sub SsfcCard_InitGUI()
        ' Same pattern for Ssfc cards.
        Dim plg As CSsfcCard = New CSsfcCard()
        btnICLoad.Enabled = plg.IsInstalled()
        If myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.IsSsfc Then
            rdoICInput_asc.Enabled = False
            rdoICInput_asc.Visible = False
            txtInput.Visible = False
            lblDecade.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Besides hiding typed input, the card ID box and its label are hidden as well.
    ''' </summary>
    Private Sub MifarePIDCard_InitGUI()
        Dim plg As CMifarePidCardPlugin = New CMifarePidCardPlugin()
        btnICLoad.Enabled = plg.IsInstalled()

        'Mifare PIDの時にはすべて初期化する。
        If myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.IsMifarePid Then
            rdoICInput_asc.Enabled = False
            rdoICInput_asc.Visible = False
            txtInput.Visible = False
            lblDecade.Visible = False
            txtCardID.Visible = False
            lblCardID.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Same as the Mifare PID setup, keyed on IsLegicPid.
    ''' </summary>
    Private Sub LegicPIDCard_InitGUI()
        Dim plg As CLegicPidCardPlugin = New CLegicPidCardPlugin()
        btnICLoad.Enabled = plg.IsInstalled()

        'Legic PIDの時にはすべて初期化する。
        If myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.IsLegicPid Then
            rdoICInput_asc.Enabled = False
            rdoICInput_asc.Visible = False
            txtInput.Visible = False
            lblDecade.Visible = False
            txtCardID.Visible = False
            lblCardID.Visible = False
        End If
    End Sub


    ''' <summary>
    ''' HID hides the card ID box but keeps lblCardID visible.
    ''' </summary>
    Private Sub HidCard_InitGUI()

        Dim plg As CHIDCardPlugin = New CHIDCardPlugin()
        btnICLoad.Enabled = plg.IsInstalled()

        If myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.IsHid Then
            rdoICInput_asc.Enabled = False
            rdoICInput_asc.Visible = False
            txtInput.Visible = False
            lblDecade.Visible = False
            txtCardID.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' iClass also hides the read radio button, so neither input mode can be switched.
    ''' </summary>
    Private Sub HidiClassCard_InitGUI()

        Dim plg As CHIDiClassCardPlugin = New CHIDiClassCardPlugin()
        btnICLoad.Enabled = plg.IsInstalled()

        If myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.IsHidIClass Then
            rdoICInput_asc.Enabled = False
            rdoICInput_asc.Visible = False
            rdoICLoad_asc.Visible = False
            txtInput.Visible = False
            lblDecade.Visible = False
            txtCardID.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' The form is copied into myEditUserInfo without validation, and the card kind is chosen from
    ''' DeviceDataB02 flags in the same order as InitControl. Each branch runs its plugin dialog,
    ''' passes the ID through cardCheck, stores it with the device method and card type, and
    ''' refreshes the display.
    ''' </summary>
    Private Sub btnICLoad_Click(sender As Object, e As EventArgs) Handles btnICLoad.Click

        GUIToObject(myEditUserInfo)

        If myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.IsHid Then

            Dim plg As CHIDCardPlugin = New CHIDCardPlugin()
            Dim scl As System.Collections.Specialized.StringCollection = New System.Collections.Specialized.StringCollection
            Dim tmp_data As String

            'DAへ登録されているICカードデータの収集
            For i As Integer = 0 To myDeviceInfo.DeviceData.Authentication.UserCollection.Count - 1 Step 1
                tmp_data = myDeviceInfo.DeviceData.Authentication.UserCollection(i).UserAuthData.AuthData
                If tmp_data Is Nothing OrElse "".Equals(tmp_data) Then
                Else
                    scl.Add(tmp_data)
                End If
            Next

            ' A refused card returns at once, skipping the floating-point reset at the end of the
            ' method.
            If plg.ShowDialog(Me) Then

                If cardCheck(plg.CardID) = False Then
                    Return
                End If

                'データ取得
                myEditUserInfo.UserAuthData.AuthData = plg.CardID
                myEditUserInfo.UserAuthData.DeviceAuthMethod = myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod
                myEditUserInfo.UserAuthData.CardType = myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType


                'オブジェクト値をGUIに反映
                ObjectToGUI_UserAuthData()
            Else
                ' Only ReadCardError shows a message; other failures, such as closing the dialog,
                ' are silent.
                If plg.ReadResult = CHIDCardPlugin.ReadResultEnum.ReadCardError Then
                    myMessageBox.ShowErrorMsgBackDetail("Message_LoadError", "")
                End If

            End If

        ElseIf myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.IsHidIClass Then
            Dim plg As CHIDiClassCardPlugin = New CHIDiClassCardPlugin()
            Dim scl As System.Collections.Specialized.StringCollection = New System.Collections.Specialized.StringCollection
            Dim tmp_data As String

            'DAへ登録されているICカードデータの収集
            For i As Integer = 0 To myDeviceInfo.DeviceData.Authentication.UserCollection.Count - 1 Step 1
                tmp_data = myDeviceInfo.DeviceData.Authentication.UserCollection(i).UserAuthData.AuthData
                If tmp_data Is Nothing OrElse "".Equals(tmp_data) Then
                Else
                    scl.Add(tmp_data)
                End If
            Next

            ' Same handling as the HID branch, using the iClass plugin's own result enum.
            If plg.ShowDialog(Me) Then

                If cardCheck(plg.CardID) = False Then
                    Return
                End If

                'データ取得
                myEditUserInfo.UserAuthData.AuthData = plg.CardID
                myEditUserInfo.UserAuthData.DeviceAuthMethod = myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod
                myEditUserInfo.UserAuthData.CardType = myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType


                'オブジェクト値をGUIに反映
                ObjectToGUI_UserAuthData()
            Else
                If plg.ReadResult = CHIDiClassCardPlugin.ReadResultEnum.ReadCardError Then
                    myMessageBox.ShowErrorMsgBackDetail("Message_LoadError", "")
                End If

            End If
        ElseIf myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.IsFcfGeneral Then
            Dim plg As CFcfGenericCardPlugin = New CFcfGenericCardPlugin()

            ' The Fcf plugins report through ResultCode rather than a dialog return value: 0 means
            ' success, and anything else shows the plugin's own message.
            plg.ShowDialog(Me)
            Select Case plg.ResultCode
                Case 0
                    'Fcfカードデータ データ受け取り処理

                    Dim strCardId As String
                    ' The raw ID is converted before the duplicate check, so the comparison and
                    ' the stored value use the same format.
                    strCardId = getGeneralCardDataDAFormat(plg.CardID)

                    If cardCheck(strCardId) = False Then
                        Return
                    End If

                    'データ取得
                    myEditUserInfo.UserAuthData.AuthData = strCardId
                    myEditUserInfo.UserAuthData.DeviceAuthMethod = myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod
                    myEditUserInfo.UserAuthData.CardType = myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType

                    'オブジェクト値をGUIに反映
                    ObjectToGUI_UserAuthData()

                Case Else
                    myMessageBox.ShowErrorMsgJapanese(plg.ResultMessage, "")
            End Select

        ElseIf myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.IsFcfCampus Then
            Dim plg As CFcfCampusCardPlugin = New CFcfCampusCardPlugin()

            plg.ShowDialog(Me)
            Select Case plg.ResultCode
                Case 0
                    'Fcfカードデータ データ受け取り処理

                    Dim strCardId As String
                    ' Campus IDs are converted with their own format, which applies from 28
                    ' characters up.
                    strCardId = getCampusCardDataDAFormat(plg.CardID)

                    If cardCheck(strCardId) = False Then
                        Return
                    End If

                    'データ取得
                    myEditUserInfo.UserAuthData.AuthData = strCardId
                    myEditUserInfo.UserAuthData.DeviceAuthMethod = myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod
                    myEditUserInfo.UserAuthData.CardType = myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType

                    'オブジェクト値をGUIに反映
                    ObjectToGUI_UserAuthData()

                Case Else
                    myMessageBox.ShowErrorMsgJapanese(plg.ResultMessage, "")
            End Select

        ElseIf myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.IsSsfc Then
            Dim plg As CSsfcCard = New CSsfcCard()

            plg.ShowDialog(Me)
            Select Case plg.ResultCode
                Case 0
                    'Fcfカードデータ データ受け取り処理

                    Dim strCardId As String
                    ' Ssfc IDs are converted only from 60 characters up.
                    strCardId = getSsfcCardDataDAFormat(plg.CardID)

                    If cardCheck(strCardId) = False Then
                        Return
                    End If

                    'データ取得
                    myEditUserInfo.UserAuthData.AuthData = strCardId
                    myEditUserInfo.UserAuthData.DeviceAuthMethod = myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod
                    myEditUserInfo.UserAuthData.CardType = myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType

                    'オブジェクト値をGUIに反映
                    ObjectToGUI_UserAuthData()

                Case Else
                    myMessageBox.ShowErrorMsgJapanese(plg.ResultMessage, "")
            End Select

        ElseIf myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.IsMifarePid Then
            Dim plg As CMifarePidCardPlugin = New CMifarePidCardPlugin()

            'オブジェクトの作成
            Dim scl As System.Collections.Specialized.StringCollection = New System.Collections.Specialized.StringCollection
            Dim tmp_data As String

            'DAへ登録されているICカードデータの収集
            For i As Integer = 0 To myDeviceInfo.DeviceData.Authentication.UserCollection.Count - 1 Step 1
                tmp_data = myDeviceInfo.DeviceData.Authentication.UserCollection(i).UserAuthData.AuthData
                If tmp_data Is Nothing OrElse "".Equals(tmp_data) Then
                Else
                    scl.Add(tmp_data)
                End If
            Next
            ''カード間設定値のコピー

            'データの設定
            plg.BlockNo = myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.BlockNo
            ' The block, key number and two keys are copied from the device's Mifare PID settings
            ' into the plugin before the dialog opens.
            plg.KeyNo = myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.KeyNo
            plg.MifareKey1 = myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey1
            plg.MifareKey2 = myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey2

            If plg.ShowDialog(Me) Then

                If cardCheck(plg.CardID) = False Then
                    Return
                End If

                'データ取得
                myEditUserInfo.UserAuthData.AuthData = plg.CardID
                myEditUserInfo.UserAuthData.DeviceAuthMethod = myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod
                myEditUserInfo.UserAuthData.CardType = myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType

                'オブジェクト値をGUIに反映
                ObjectToGUI_UserAuthData()
            Else
                '表示
                If plg.ReadResult = CPidCardSuper.ReadResultEnum.ReadCardError Then
                    myMessageBox.ShowErrorMsgBackDetail("Message_LoadError", "")

                End If

            End If

        ElseIf myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.IsLegicPid Then
            Dim plg As CLegicPidCardPlugin = New CLegicPidCardPlugin()

            'オブジェクトの作成
            Dim scl As System.Collections.Specialized.StringCollection = New System.Collections.Specialized.StringCollection
            Dim tmp_data As String

            'DAへ登録されているICカードデータの収集
            For i As Integer = 0 To myDeviceInfo.DeviceData.Authentication.UserCollection.Count - 1 Step 1
                tmp_data = myDeviceInfo.DeviceData.Authentication.UserCollection(i).UserAuthData.AuthData
                If tmp_data Is Nothing OrElse "".Equals(tmp_data) Then
                Else
                    scl.Add(tmp_data)
                End If
            Next
            ''カード間設定値のコピー

            'データの設定
            plg.IdStamp = myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.IdStamp
            plg.PidLength = myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.PidLength
            plg.ComPort = "COM3"        'これは決めうち値

            If plg.ShowDialog(Me) Then

                If cardCheck(plg.CardID) = False Then
                    Return
                End If

                'データ取得
                myEditUserInfo.UserAuthData.AuthData = plg.CardID
                myEditUserInfo.UserAuthData.DeviceAuthMethod = myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod
                myEditUserInfo.UserAuthData.CardType = myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType

                'オブジェクト値をGUIに反映
                ObjectToGUI_UserAuthData()
            Else
                '表示
                If plg.ReadResult = CPidCardSuper.ReadResultEnum.ReadCardError Then
                    myMessageBox.ShowErrorMsgBackDetail("Message_LoadError", "")

                End If

            End If

        Else
            Dim plg As CICCardPlugin = New CICCardPlugin()

            'オブジェクトの作成
            Dim scl As System.Collections.Specialized.StringCollection = New System.Collections.Specialized.StringCollection
            Dim tmp_data As String

            'DAへ登録されているICカードデータの収集
            For i As Integer = 0 To myDeviceInfo.DeviceData.Authentication.UserCollection.Count - 1 Step 1
                tmp_data = myDeviceInfo.DeviceData.Authentication.UserCollection(i).UserAuthData.AuthData
                If tmp_data Is Nothing OrElse "".Equals(tmp_data) Then
                Else
                    scl.Add(tmp_data)
                End If
            Next

            'カードタイプの設定
            If myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType = "Mifare" Then
                ' A "Mifare" card type selects "TypeA"; every other type, including an empty one,
                ' selects "TypeC".
                plg.CardType = "TypeA"
            Else
                plg.CardType = "TypeC"
            End If

            If plg.ShowDialog(Me) Then

                If cardCheck(plg.CardID) = False Then
                    Return
                End If

                'データ取得
                myEditUserInfo.UserAuthData.AuthData = plg.CardID
                myEditUserInfo.UserAuthData.DeviceAuthMethod = myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod
                myEditUserInfo.UserAuthData.CardType = myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType


                'オブジェクト値をGUIに反映
                ObjectToGUI_UserAuthData()
            Else
                If plg.ReadResult = CICCardPlugin.ReadResultEnum.ReadCardError Then
                    myMessageBox.ShowErrorMsgBackDetail("Message_LoadError", "")

                End If

            End If
        End If
        ' Reached after every branch unless a refused card returned earlier.
        arithmeticExceptionAvoid()
    End Sub

    ''' <summary>
    ''' Returns the first 32 characters. Null or shorter input is returned as is; for example, 40
    ''' characters become 32 and 20 stay 20.
    ''' </summary>
    Private Function getCardUserID(ByVal origialData As String) As String
        If origialData Is Nothing OrElse origialData.Length < 32 Then
            Return origialData
        End If

        Return origialData.Substring(0, 32)
    End Function

    ''' <summary>
    ''' Input shorter than 32 characters, or null, skips the conversion and is stored unchanged.
    ''' </summary>
    Private Function getGeneralCardDataDAFormat(ByVal originalData As String) As String
        If originalData Is Nothing OrElse originalData.Length < 32 Then
            Return originalData
        End If

        Return CFcfGenericCardPlugin.GetGeneralCardDataDAFormat(originalData)
    End Function

    ''' <summary>
    ''' The threshold is 28 characters here; shorter input is returned unchanged.
    ''' </summary>
    Private Function getCampusCardDataDAFormat(ByVal originalData As String) As String
        If originalData Is Nothing OrElse originalData.Length < 28 Then
            Return originalData
        End If

        Return CFcfCampusCardPlugin.GetCampusCardDataDAFormat(originalData)
    End Function

    ''' <summary>
    ''' The threshold is 60 characters here; shorter input is returned unchanged.
    ''' </summary>
    Private Function getSsfcCardDataDAFormat(ByVal originalData As String) As String
        If originalData Is Nothing OrElse originalData.Length < 60 Then
            Return originalData
        End If

        Return CSsfcCard.GetSsfcCardDataDAFormat(originalData)

    End Function

    '指静脈モジュール使用によるFloatの演算がおかしくなる障害の回避
    Private Sub arithmeticExceptionAvoid()
        ' Resets the floating-point control word with the given value and mask.
        _controlfp(31, 1048575)

    End Sub
    ''' <summary>
    ''' Clears size and data, but keeps DeviceAuthMethod and CardType. Emptying txtInput raises
    ''' TextChanged, which also empties txtCardID.
    ''' </summary>
    Private Sub btnICDelete_Click(sender As Object, e As EventArgs) Handles btnICDelete.Click
        myEditUserInfo.UserAuthData.AuthDataSize = "0"
        myEditUserInfo.UserAuthData.AuthData = ""
        txtInput.Text = ""
        txtCardID.Text = ""

        'オブジェクト値をGUIに反映
        ObjectToGUI_UserAuthData()
    End Sub


    ''' <summary>
    ''' Only the "CardAuth" method can report true. HID and iClass use their own plugins, and every
    ''' other card kind is judged by the generic IC plugin.
    ''' </summary>
    Private Function IsInstalledAuthPlugin() As Boolean
        Dim ret As Boolean = False

        '今選択されているのは何かは調べに行く
        With myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
            Select Case .DeviceAuthMethod
                Case "CardAuth"
                    If .CardAuthSetting.IsHid Then
                        Dim plg As CHIDCardPlugin = New CHIDCardPlugin()
                        ret = plg.IsInstalled()
                    ElseIf .CardAuthSetting.IsHidIClass Then
                        Dim plg As CHIDiClassCardPlugin = New CHIDiClassCardPlugin()
                        ret = plg.IsInstalled()
                    Else
                        Dim plg As CICCardPlugin = New CICCardPlugin()
                        ret = plg.IsInstalled()
                    End If
                Case Else
                    ret = False

            End Select
        End With

        Return ret
    End Function

    ''' <summary>
    ''' 同一のカードがないかを確認
    ''' </summary>
    ''' <param name="cardID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function cardCheck(ByVal cardID As String) As Boolean

        '表示されていない、もしくはカードID未登録の場合は置き換えの可能性を排除するためにチェックを行わない(常にOKを返す)
        If (IsVisibleICAuthDataSetting() = False) OrElse cardID.Length = 0 Then
            ' With the IC tab hidden, or an empty ID, no check is made, so clearing or reading
            ' outside the IC tab is always accepted.
            Return True

        End If

        With myDeviceInfo.DeviceData.Authentication.UserCollection

            ' When IsCardIdDuplicate returns False for this list index and ID, an error is shown
            ' and the caller must discard the ID.
            If .IsCardIdDuplicate(myListIndex, cardID) = False Then
                myMessageBox.ShowErrorMsgBackDetail("Message_IcCard_Repeat_Error", "")
                Return False
            End If

        End With

        Return True
    End Function

    Private Sub btnIconSet_AcsD_Click(sender As Object, e As EventArgs) Handles btnIconSet_AcsD.Click
        ' Opens the icon picker with the given page; the Finally block disposes it whatever the
        ' result.
        Dim frm As FIconSelect = New FIconSelect(myParameterInfo, "data/PSDA_IconOp.html")

        Try
            ' The current icon is preselected only when IconID is not empty.
            If myEditUserInfo.AuthUserSetting.IconID.Length > 0 Then
                frm.IconIdx = myEditUserInfo.AuthUserSetting.IconID
            End If

            ' Only OK stores the new index and redraws the icon; cancelling leaves IconID
            ' untouched.
            If frm.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                myEditUserInfo.AuthUserSetting.IconID = frm.IconIdx
                dispIcon()
            End If
        Finally
            frm.Dispose()
            frm = Nothing
        End Try
    End Sub

    Private Sub dispIcon()

        If myEditUserInfo.AuthUserSetting.IconID.Length > 0 Then
            ' IconID is one-based while the image list is zero-based; for example, "3" shows
            ' Images(2). An empty IconID leaves the picture unchanged.
            pctIcon.Image = myParameterInfo.IconImageLst.Images(CInt(myEditUserInfo.AuthUserSetting.IconID) - 1)
        End If
    End Sub

End Class
End Namespace
