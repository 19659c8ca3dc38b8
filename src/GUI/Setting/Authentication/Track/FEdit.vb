' A modal dialog for editing one track entry, or several at once, of a device's user
' authentication settings. The constructor fixes the parameter info, the device and whether this
' is a single or a multiple edit. The caller then sets EditTrackInfo, OriginalTrackInfo,
' TrackBoxCount, ListIndex and optionally EditState before showing the form. Load copies the track
' into the controls through ObjectToGUI. OK copies them back through GUIToObject and validates
' them, setting DialogResult only when every check passes, after which the caller reads
' EditTrackInfo and EditState. The device's track type decides which of the name, password and
' info fields are shown and marked required, and in multiple edit the CComboBox Equals flags let
' values that differ across tracks show as blank and disabled.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library.CFormUtility
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common

Namespace GUI.Setting.Authentication.Track
Public Class FEdit

#Region "変数定義"
    ''' <summary>
    ''' Supplies the message box title and help folder, and decides through IsTrackTypePassword how
    ''' the password and track-info fields behave.
    ''' </summary>
    Private myParameterInfo As CParameterInfo
    Private myDeviceInfo As DataObjectV511s.CDevice
    Private myMessageBox As Library.CMessageBox
    Private myEditTrackInfo As CTrackInfo
    Private myOriginalTrackInfo As CTrackInfo
    ''' <summary>
    ''' True when one track is edited. It gates the name field, the way print and send permissions
    ''' are read, the box-limit control and the box-count check on OK.
    ''' </summary>
    Private mySingleEdit As Boolean
    ''' <summary>
    ''' Holds per-field edit state shared with the limit, box-limit and text controls. In multiple
    ''' edit its CComboBox entries carry the Equals flags read by SetEnabledData and written by
    ''' GetEnabledData.
    ''' </summary>
    Private myEditState As Parameter.CTrackEditState
    ''' <summary>
    ''' Passed unchanged to Utility.CTrack.Validator together with the device's track collection.
    ''' </summary>
    Private myListIndex As Int32
    ''' <summary>
    ''' Number of boxes the track already owns. It is the lower bound for the box limit in single
    ''' edit and is also handed to the box-limit control.
    ''' </summary>
    Private myTrackBoxCount As Int32

    Private Enum SelectType
        All
        TotalPrint
        ColorPrint
        BwPrint
    End Enum
#End Region

#Region "コンストラクタ"
    Public Sub New(ByVal _ParameterInfo As CParameterInfo, _
                   ByVal _DeviceInfo As DataObjectV511s.CDevice, _
                   ByVal _SingleEdit As Boolean)
        InitializeComponent()
        ' myInit runs before any property is set, so nothing it calls may read myEditTrackInfo,
        ' myOriginalTrackInfo or myTrackBoxCount.
        myInit(_ParameterInfo, _DeviceInfo, _SingleEdit)
    End Sub
#End Region

#Region "プロパティ定義"
    Public WriteOnly Property TrackBoxCount() As Int32
        Set(ByVal value As Int32)
            myTrackBoxCount = value
            ' The box-limit control is prepared here rather than in InitControl because it needs
            ' the count. It only has an effect when IsVisibleBoxLimitSetting is true, and that
            ' check relies on the device set by the constructor.
            InitBoxLimitSettingControl()
        End Set
    End Property

    ''' <summary>
    ''' The object returned here is the one GUIToObject writes into on OK, so the caller sees the
    ''' edited values in the same instance it passed in.
    ''' </summary>
    Public Property EditTrackInfo() As CTrackInfo
        Get
            Return myEditTrackInfo
        End Get
        Set(ByVal Value As CTrackInfo)
            myEditTrackInfo = Value
        End Set
    End Property

    ''' <summary>
    ''' Must be set before the form loads, because ObjectToGUI hands its TrackSetting to the limit
    ''' controls as the comparison baseline.
    ''' </summary>
    Public WriteOnly Property OriginalTrackInfo() As CTrackInfo
        Set(ByVal Value As CTrackInfo)
            myOriginalTrackInfo = Value
        End Set
    End Property

    ''' <summary>
    ''' myInit creates a fresh state object. A caller that replaces it must do so before Load, since
    ''' ObjectToGUI reads its parts.
    ''' </summary>
    Public Property EditState() As Parameter.CTrackEditState
        Get
            Return myEditState
        End Get
        Set(ByVal Value As Parameter.CTrackEditState)
            myEditState = Value
        End Set
    End Property


    Public WriteOnly Property ListIndex() As Int32
        Set(ByVal value As Int32)
            myListIndex = value
        End Set
    End Property

#End Region

#Region "Public関数領域"
    ''' <summary>
    ''' 初期処理
    ''' </summary>
    ''' <param name="_ParameterInfo"></param>
    ''' <param name="_DeviceInfo"></param>
    ''' <param name="_SingleEdit"></param>
    ''' <remarks></remarks>
    Private Sub myInit(ByVal _ParameterInfo As CParameterInfo, _
                       ByVal _DeviceInfo As DataObjectV511s.CDevice, _
                       ByVal _SingleEdit As Boolean)
        ' These fields must be stored before SetFormStyle and InitControl run, because
        ' SetNeccesary reads myDeviceInfo and the form style needs the help folder.
        myParameterInfo = _ParameterInfo
        myDeviceInfo = _DeviceInfo
        mySingleEdit = _SingleEdit
        myMessageBox = New Library.CMessageBox(myParameterInfo.MessageBoxTitle)

        '画面の設定
        SetFormStyle(Me, CFormUtility.FormSizeType.Size_600_440, btnOK, btnCancel, Nothing, ttpTrackEdit, hlpTrackEdit, myParameterInfo.HelpFolderPath, True, False, True)

        '初期表示
        InitControl()

        ' Created after InitControl, so the initial control setup must not touch myEditState.
        myEditState = New Parameter.CTrackEditState()
    End Sub

    ''' <summary>
    ''' 画面下部のコントロール初期設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitControl()
        '部門名
        txtTrackName.InitControl(Define.Validater.DefAuth_TrackSetting.TrackName, UserComponent.PsaInputText.ControlType.TextBox, lblTrackName_Acs, lblNecessary, ttpTrackEdit)
        'パスワード
        txtPassword.InitControl(Define.Validater.DefAuth_TrackSetting.TrackPassword, UserComponent.PsaInputText.ControlType.TextBox, lblNecessary, ttpTrackEdit)
        '部門情報
        txtTrackInfo.InitControl(Define.Validater.DefAuth_TrackSetting.TrackInfo, UserComponent.PsaInputText.ControlType.MultiTextBox, lblNecessary, ttpTrackEdit)

        ' Every designer tab is removed and only the counter-limit tab is put back. Any other tab
        ' page of tbFuncLimit is therefore never shown.
        With tbFuncLimit
            .TabPages.Clear()
            .TabPages.Add(tabCounterLimit)
        End With

        'カウンタ上限値
        ctlLimit.InitControl(Define.Validater.DefAuth_TrackSetting, ttpTrackEdit)

        ' Runs after the text controls are initialised, because it reads their title labels to
        ' build tooltips.
        Call SetNeccesary()

    End Sub

    ''' <summary>
    ''' タイトルにアスタリスクを付ける (「：」の前に「*」)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetNeccesary()
        '必須入力マーク
        Dim mark As String = Library.CResource.GetResource("ToolTipDefault_TextBox", "", "")

        'ツールチップ設定
        UserComponent.CTitle.DispToolTip(txtTrackName, ttpTrackEdit, lblTrackName_Acs.Text, mark)
        ' Tooltips are built from the titles before the asterisk is appended below, so they show
        ' the unmarked caption.
        UserComponent.CTitle.DispToolTip(txtPassword, ttpTrackEdit, txtPassword.lblTitle_Acs.Text, mark)
        UserComponent.CTitle.DispToolTip(txtTrackInfo, ttpTrackEdit, txtTrackInfo.lblTitle_Acs.Text, mark)

        ' For password-type tracks, password and track info are marked required. Otherwise the
        ' track name is. For example, "Password:" becomes "Password*:", because Replace removes
        ' every colon before "*:" is appended.
        If myDeviceInfo.DeviceData.Authentication.AuthSetting.TrackMode.TrackType = "Password" Then
            txtPassword.lblTitle_Acs.Text = txtPassword.lblTitle_Acs.Text.Replace(":", "") & "*:"
            txtTrackInfo.lblTitle_Acs.Text = txtTrackInfo.lblTitle_Acs.Text.Replace(":", "") & "*:"
        Else
            lblTrackName_Acs.Text = lblTrackName_Acs.Text.Replace(":", "") & "*:"
        End If
    End Sub
#End Region

#Region "Private関数領域"
    ''' <summary>
    ''' ボックスの上限値コントロールの初期設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitBoxLimitSettingControl()
        ' If this is false, ctlBoxLimit is never initialised, and ObjectToGUI and GUIToObject skip
        ' it for the same reason.
        If IsVisibleBoxLimitSetting() Then
            ctlBoxLimit.InitControl(Define.Validater.DefAuth_TrackSetting, myTrackBoxCount, ttpTrackEdit)
        End If
    End Sub

    ''' <summary>
    ''' OKボタンクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' The flow is: store the controls into myEditTrackInfo, validate against the device's auth
        ' and security settings and the other tracks, then in single edit check the box limit. Any
        ' failure returns without setting DialogResult, so the dialog stays open. Note that
        ' myEditTrackInfo already holds the edited values by then.
        Dim strError_resource As String = ""

        '入力編集情報の格納
        GUIToObject(myEditTrackInfo)

        'チェック
        If Utility.CTrack.Validator(myDeviceInfo.DeviceData.Authentication.AuthSetting, _
                                    myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security, _
                                    myEditTrackInfo, _
                                    myListIndex, _
                                    myDeviceInfo.DeviceData.Authentication.TrackCollection, _
                                    strError_resource) = False Then
            'エラーが出た場合
            'フォーカスを戻す
            SetFocusErrorControl(strError_resource)
            ' SetFocusErrorControl has already moved focus and shown the message built from the
            ' validator's resource key.
            Exit Sub
        End If

        '単一編集の場合のみ、ボックス数より小さい設定はできない上限値設定チェック
        If mySingleEdit Then 'BoxLimit_LimitOn
            ' A box limit below the boxes already owned is refused. For example, limit on with
            ' value 5 and myTrackBoxCount 8 is rejected, while 8 or more passes. This is only
            ' checked in single edit, which is the only mode where the box-limit control is used.
            If myEditTrackInfo.TrackSetting.BoxNumberLimit.IsLimitOn = True AndAlso _
               myEditTrackInfo.TrackSetting.BoxNumberLimit.LimitValue < myTrackBoxCount Then
                ctlBoxLimit.ControlBoxSetting.SetFocusLimitValue()
                myMessageBox.ShowErrorMsgBackDetail("ValidateError_InputArea", "")
                Exit Sub
            End If
        End If

        ' Setting DialogResult on a modally shown form closes it, and the caller then reads
        ' EditTrackInfo.
        DialogResult = DialogResult.OK

    End Sub

    ''' <summary>
    ''' Cancelボタンクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Alt+F4 is routed here through FEdit_KeyDown, so both ways of cancelling leave
        ' DialogResult as Cancel.
        DialogResult = DialogResult.Cancel
    End Sub

    ''' <summary>
    ''' フォーム表示
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'GUI表示
        ObjectToGUI()
    End Sub

    ''' <summary>
    ''' GUI表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ObjectToGUI()
        'パスワード系のGUI設定
        If myParameterInfo.IsTrackTypePassword(myDeviceInfo) = True Then
            ' For password-type tracks the password field shows plain text and the track-info
            ' field appears. Otherwise the password is masked with "*" and the track info is
            ' hidden.
            txtPassword.PasswordChar = ""
            txtTrackInfo.Visible = True
        Else
            txtPassword.PasswordChar = "*"
            txtTrackInfo.Visible = False
        End If

        'トラック名
        lblTrackName_Acs.Visible = Not txtTrackInfo.Visible
        ' The name field is visible exactly when track info is hidden, so only one of the two
        ' identifying fields shows.
        txtTrackName.Visible = Not txtTrackInfo.Visible
        If mySingleEdit = True Then
            'テキスト
            txtTrackName.Text = myEditTrackInfo.TrackSetting.TrackName
        Else
            '複数変更の場合は、名前を非表示にする…仕様
            lblTrackName_Acs.Visible = False
            txtTrackName.Visible = False
            ' In multiple edit of password-type tracks the password field is hidden too.
            ' GUIToObject then writes a fixed placeholder into each track instead.
            If myParameterInfo.IsTrackTypePassword(myDeviceInfo) Then
                txtPassword.Visible = False
            End If
        End If

        ' The edit state passed alongside each value lets the controls show values that are shared
        ' across tracks and leave differing ones blank.
        With myEditTrackInfo
            With .TrackSetting
                '-------------------------------------------------------------------------------------
                'パスワード
                txtPassword.SetData(.TrackPassword, myEditState.PasswordText)
                '部門情報
                txtTrackInfo.SetData(.TrackInfo, myEditState.TrackInfoText)
                '-------------------------------------------------------------------------------------
                '出力許可(印刷)
                '-------------------------------------------------------------------------------------
                clbEnabled.BeginUpdate()
                clbEnabled.EndUpdate()

                ' Besides these arguments, SetEnabledData also rebuilds the combo items from
                ' myEditTrackInfo through ObjectToGUI_EnabledData.
                SetEnabledData(.ColorPrint.Print, .BwPrint.Print, .ColorSend.Send, myEditState.EnableColorPrint, myEditState.EnableBwPrint, myEditState.EnableColorSend)
            End With

            '-------------------------------------------------------------------------------------
            'カウンタ上限値設定
            '-------------------------------------------------------------------------------------
            ctlLimit.SetData(.TrackSetting, .TrackCounter, .IsExecuteCounterClear, myOriginalTrackInfo.TrackSetting, myEditState.LimitSetting, .IsDisplayValue, _
                             myDeviceInfo.DeviceData.Authentication.AuthSetting.UserAndTrack)
            ' Counter clearing is disabled for tracks whose edit flag is First or Add.
            If myEditTrackInfo.EditFlag = CEnumDefine.EEditFlag.First OrElse myEditTrackInfo.EditFlag = CEnumDefine.EEditFlag.Add Then
                ctlLimit.chkClearCounter_Acs.Enabled = False
            End If
            'ボックス上限値設定
            If IsVisibleBoxLimitSetting() Then
                ' Receives the original settings and the box count as well, so the control can
                ' compare against them.
                ctlBoxLimit.SetData(.TrackSetting, myOriginalTrackInfo.TrackSetting, myEditState.BoxLimitSetting, myTrackBoxCount)
            End If
        End With

        ' Since InitControl left only this tab, selecting it just makes sure it is the active
        ' page.
        tbFuncLimit.SelectedTab = tabCounterLimit

    End Sub

    ''' <summary>
    ''' エラー時のフォーカスセット
    ''' </summary>
    ''' <param name="strErrorResource">エラー文言</param>
    ''' <remarks></remarks>
    Private Sub SetFocusErrorControl(ByVal strErrorResource As String)

        ' The error item read from Define.Validater picks which control receives focus. A value
        ' that matches no case leaves focus where it is, but the message is still shown below.
        Select Case Define.Validater.ErrorItem_TRACK_SETTING
            'トラック情報

            '部門名
            Case Define.Constant.Fixed.TRACK_SETTING.TrackName
                txtTrackName.Focus()

                'パスワード
            Case Define.Constant.Fixed.TRACK_SETTING.TrackPassword
                txtPassword.Focus()

                '部門情報
            Case Define.Constant.Fixed.TRACK_SETTING.TrackInfo
                txtTrackInfo.Focus()

                'カウンタ上限値設定 - カウンタ情報
                '合計
            Case Define.Constant.Fixed.TRACK_SETTING.TotalPrint_LimitOn
                ctlLimit.ControlTotalSetting.SetFocusDoSetting()
            Case Define.Constant.Fixed.TRACK_SETTING.TotalPrint_Limit
                ctlLimit.ControlTotalSetting.SetFocusLimitValue()

                'カラー
            Case Define.Constant.Fixed.TRACK_SETTING.ColorPrint_LimitOn
                ctlLimit.ControlColorSetting.SetFocusDoSetting()
            Case Define.Constant.Fixed.TRACK_SETTING.ColorPrint_Limit
                ctlLimit.ControlColorSetting.SetFocusLimitValue()

                'ブラック
            Case Define.Constant.Fixed.TRACK_SETTING.BwPrint_LimitOn
                ctlLimit.ControlBwSetting.SetFocusDoSetting()
            Case Define.Constant.Fixed.TRACK_SETTING.BwPrint_Limit
                ctlLimit.ControlBwSetting.SetFocusLimitValue()

            ' Both the on/off item and the value item of the box limit focus the value field.
            Case Define.Constant.Fixed.TRACK_SETTING.BoxNumberLimit_LimitOn, Define.Constant.Fixed.TRACK_SETTING.BoxNumberLimit_Limit
                ctlBoxLimit.ControlBoxSetting.SetFocusLimitValue()

        End Select

        ' The message is shown after focus has moved, so the offending field is active when the
        ' box closes.
        myMessageBox.ShowErrorMsgBackDetail(strErrorResource, Define.Validater.ErrorFormatPatternValue)

    End Sub

    ''' <summary>
    ''' 格納処理
    ''' </summary>
    ''' <param name="objTrackInfo">設定値格納用オブジェクト</param>
    ''' <remarks></remarks>
    Private Sub GUIToObject(ByVal objTrackInfo As CTrackInfo)

        ' The name is taken only in single edit, because the name field is hidden in multiple edit
        ' and must not overwrite every selected track.
        If mySingleEdit = True Then
            objTrackInfo.TrackSetting.TrackName = txtTrackName.Text
        End If

        With objTrackInfo
            With .TrackSetting
                'パスワード
                txtPassword.GetData(.TrackPassword, myEditState.PasswordText)
                '部門情報
                txtTrackInfo.GetData(.TrackInfo, myEditState.TrackInfoText)
                '-------------------------------------------------------------------------------------
                '出力許可
                If mySingleEdit Then
                    ' Single edit reads each combo's index directly. The index-to-string mapping
                    ' in IsVisibleEnabledData must match the item order that
                    ' ObjectToGUI_EnabledData relies on.
                    .ColorPrint.Print = IsVisibleEnabledData(cmbEnableColorPrint.SelectedIndex)
                    .BwPrint.Print = IsVisibleEnabledData(cmbEnableMonoPrint.SelectedIndex)
                    .ColorSend.Send = IsVisibleEnabledData(cmbEnableColorSend.SelectedIndex)
                Else
                    ' The TrackSetting properties are passed ByRef, so Visual Basic copies the
                    ' values GetEnabledData assigns back into ColorPrint.Print, BwPrint.Print and
                    ' ColorSend.Send.
                    GetEnabledData(.ColorPrint.Print, .BwPrint.Print, .ColorSend.Send, myEditState.EnableColorPrint, myEditState.EnableBwPrint, myEditState.EnableColorSend)
                End If
            End With

            'カウンタ上限値設定
            ctlLimit.GetData(.TrackSetting, .IsExecuteCounterClear, myEditState.LimitSetting)

            'ボックス上限値設定
            If IsVisibleBoxLimitSetting() Then
                ctlBoxLimit.GetData(.TrackSetting, myEditState.BoxLimitSetting)
            End If

        End With

        '上記が複数変更ならパスワードは何か入れないとエラーになる
        If mySingleEdit = False Then
            ' This runs after the controls have been read and before btnOK_Click validates. The
            ' hidden password field of a multiple password-type edit therefore gets a fixed
            ' non-empty value.
            If myParameterInfo.IsTrackTypePassword(myDeviceInfo) Then
                objTrackInfo.TrackSetting.TrackPassword = "12345678"
            End If

            'カウンタ上限値チェックボックスのチェック状態を変更
            '顧客要望【V5#036】Ver2.1
            ctlLimit.CheckIndeterminate(objTrackInfo.TrackSetting)
            'ボックス上限値チェックボックスのチェック状態を変更
            '顧客要望【V5#036】Ver2.1
            If IsVisibleBoxLimitSetting() Then
                ' In multiple edit the limit controls adjust their checkbox state from the stored
                ' TrackSetting. The box-limit control is adjusted only when it is in use.
                ctlBoxLimit.CheckIndeterminate(objTrackInfo.TrackSetting)
            End If
        End If

    End Sub

    ''' <summary>
    ''' 選択された値に対応する文字列 を返します
    ''' </summary>
    ''' <param name="index">選択された項目</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsVisibleEnabledData(ByVal index As Integer) As String

        ' Index 0 maps to "true", 1 to "false", and any other index, including -1 when nothing is
        ' selected, maps to "tonersave".
        If index = 0 Then
            'trueのとき
            Return "true"
        ElseIf index = 1 Then
            'falseのとき
            Return "false"
        Else
            'tonersaveのとき
            Return "tonersave"
        End If
    End Function

    ''' <summary>
    ''' キー押下処理（Alt+F4でキャンセル）
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FEdit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        '閉じるボタン押下時
        If e.Alt AndAlso e.KeyCode = Windows.Forms.Keys.F4 Then
            ' Raising the Cancel button's click means this path and the button set the same
            ' result.
            btnCancel.PerformClick()
        End If

    End Sub

    ''' <summary>
    ''' ヘルプ表示
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
        '-------------------------------------------------------------------------------
        ' ヘルプファイルを表示する
        '-------------------------------------------------------------------------------
        Library.CFormUtility.DoShowHelp(Me, hlpTrackEdit)
    End Sub

    ''' <summary>
    ''' ボックス上限値コントロールを使用するか
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsVisibleBoxLimitSetting() As Boolean
        ' Requires single edit and an installed HDD. The init, load, store and OK paths all call
        ' this, so they agree on whether the box-limit control is active.
        Return (mySingleEdit AndAlso _
                myDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled)
    End Function
#End Region


#Region "出力許可(印刷)関連"


    ''' <summary>
    ''' コントロール表示のための初期設定　コンボボックス追加更新、チェック状態更新
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ObjectToGUI_EnabledData()
        ' The combo items are reloaded on every call. Index 0 is the default when the stored value
        ' is neither "false" nor "tonersave".
        SetComboBoxItem(cmbEnableColorPrint, Utility.CTrack.GetPrintItemList())
        SetComboBoxItem(cmbEnableMonoPrint, Utility.CTrack.GetPrintItemListK())
        SetComboBoxItem(cmbEnableColorSend, Utility.CTrack.GetSendItemList())

        ' This is hidden at first. In multiple edit SetEnabledData decides whether it shows.
        ctlEnabled.Visible = False

        With myEditTrackInfo.TrackSetting
            ' "false" is compared case-insensitively, but "tonersave" only in lower case. For
            ' example, "False" selects index 1, while "TonerSave" leaves the default selection.
            If .ColorPrint.Print.ToLower = "false" Then
                cmbEnableColorPrint.SelectedIndex = 1
            ElseIf .ColorPrint.Print = "tonersave" Then
                cmbEnableColorPrint.SelectedIndex = 2
            End If

            If .BwPrint.Print.ToLower = "false" Then
                cmbEnableMonoPrint.SelectedIndex = 1
            ElseIf .BwPrint.Print = "tonersave" Then
                cmbEnableMonoPrint.SelectedIndex = 2
            End If

            ' Colour send has no toner-save choice, so only "false" moves it off index 0.
            If .ColorSend.Send.ToLower = "false" Then
                cmbEnableColorSend.SelectedIndex = 1
            End If
        End With
    End Sub

    ''' <summary>
    ''' チェックボックスを選択している場合に、上限設定を編集する
    ''' チェックボックスを解除している場合に、上限設定を編集しない
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlEnabled_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctlEnabled.CheckedChanged

        ' With the box ticked, all three permission combos can be edited. When it is cleared,
        ' GetEnabledData ignores them.
        cmbEnableColorPrint.Enabled = ctlEnabled.Checked
        cmbEnableMonoPrint.Enabled = ctlEnabled.Checked
        cmbEnableColorSend.Enabled = ctlEnabled.Checked
    End Sub

    ''' <summary>
    ''' 画面表示データの設定
    ''' </summary>
    ''' <param name="strPcData">カラープリント値</param>
    ''' <param name="strPbData">モノクロプリント値</param>
    ''' <param name="strScData">カラー送信値</param>
    ''' <param name="objPcComboBox">カラープリントパラメータクラス</param>
    ''' <param name="objPbComboBox">モノクロプリントパラメータクラス</param>
    ''' <param name="objCsComboBox">カラー送信パラメータクラス</param>
    ''' <remarks></remarks>
    Public Sub SetEnabledData(ByVal strPcData As String, ByVal strPbData As String, _
                              ByVal strScData As String, ByVal objPcComboBox As Parameter.CComboBox, ByVal objPbComboBox As Parameter.CComboBox, ByVal objCsComboBox As Parameter.CComboBox)

        ' In single edit this call alone sets the combos, and the string and CComboBox arguments
        ' are not used.
        ObjectToGUI_EnabledData()

        'チェックボックス表示可否
        ctlEnabled.Visible = False


        '個別設定のボタン
        If Not mySingleEdit Then
            'チェックボックス表示可否
            Dim blnCheckVisible As Boolean = False

            ' コンボボックスの設定
            If objPcComboBox.Equals = True Then
                With cmbEnableColorPrint
                    ' The stored value is selected by value when the list has a matching item. If
                    ' there is no match, it is shown as free text, and the lower-cased checks
                    ' below then force the index for the three known values.
                    .SelectedValue = strPcData
                    If .SelectedValue Is Nothing = True Then
                        .Text = strPcData
                    End If

                    If strPcData.ToLower() = "false" Then
                        cmbEnableColorPrint.SelectedIndex = 1
                    ElseIf strPcData.ToLower() = "tonersave" Then
                        cmbEnableColorPrint.SelectedIndex = 2
                    ElseIf strPcData.ToLower() = "true" Then
                        cmbEnableColorPrint.SelectedIndex = 0
                    End If

                    .Enabled = True
                End With
            Else
                ' When the tracks differ, the combo is blanked and disabled, and the checkbox is
                ' flagged to appear so the user can opt in to overwriting them all.
                With cmbEnableColorPrint
                    .SelectedValue = ""
                    If .SelectedValue Is Nothing = True Then
                        .Text = ""
                    End If
                    .Enabled = False
                End With
                'チェックボックスを表示する
                blnCheckVisible = True
            End If

            If objPbComboBox.Equals = True Then
                With cmbEnableMonoPrint
                    .SelectedValue = strPbData
                    If .SelectedValue Is Nothing = True Then
                        .Text = strPbData
                    End If

                    If strPbData.ToLower() = "false" Then
                        cmbEnableMonoPrint.SelectedIndex = 1
                    ElseIf strPbData.ToLower() = "tonersave" Then
                        cmbEnableMonoPrint.SelectedIndex = 2
                    ElseIf strPbData.ToLower() = "true" Then
                        cmbEnableMonoPrint.SelectedIndex = 0
                    End If

                    .Enabled = True
                End With
            Else
                With cmbEnableMonoPrint
                    .SelectedValue = ""
                    If .SelectedValue Is Nothing = True Then
                        .Text = ""
                    End If
                    .Enabled = False
                End With
                'チェックボックスを表示する
                blnCheckVisible = True
            End If

            ' Colour send follows the same pattern but knows only "true" and "false".
            If objCsComboBox.Equals = True Then
                With cmbEnableColorSend
                    .SelectedValue = strScData
                    If .SelectedValue Is Nothing = True Then
                        .Text = strScData
                    End If

                    If strScData.ToLower() = "false" Then
                        cmbEnableColorSend.SelectedIndex = 1
                    ElseIf strScData.ToLower() = "true" Then
                        cmbEnableColorSend.SelectedIndex = 0
                    End If

                    .Enabled = True
                End With
            Else
                With cmbEnableColorSend
                    .SelectedValue = ""
                    If .SelectedValue Is Nothing = True Then
                        .Text = ""
                    End If
                    .Enabled = False
                End With
                'チェックボックスを表示する
                blnCheckVisible = True
            End If

            '複数設定時
            With ctlEnabled
                'チェックボックス表示可否
                .Visible = blnCheckVisible

                ' The state is reset to unchecked first, so the assignment below starts from a
                ' known value.
                .CheckState = CheckState.Unchecked

                ' When any value differs, all three combos are disabled, even the ones enabled
                ' above, until the user ticks the box. They are disabled explicitly because
                ' setting Checked to False on a box that is already unchecked raises no
                ' CheckedChanged.
                If blnCheckVisible = True Then
                    'チェックボックスを非選択
                    .Checked = False
                    'コントロールを非活性状態にする
                    cmbEnableColorPrint.Enabled = False
                    ' If every value matched, the box stays hidden. Setting Checked to True raises
                    ' CheckedChanged, which enables all three combos.
                    cmbEnableMonoPrint.Enabled = False
                    cmbEnableColorSend.Enabled = False
                Else
                    'チェックボックスを選択
                    .Checked = True
                End If
            End With
        End If
    End Sub

    ''' <summary>
    ''' 画面値格納処理
    ''' </summary>
    ''' <param name="strPcData">カラープリント値</param>
    ''' <param name="strPbData">モノクロプリント値</param>
    ''' <param name="strScData">カラー送信値</param>
    ''' <param name="objPcComboBox">カラープリントパラメータクラス</param>
    ''' <param name="objPbComboBox">モノクロプリントパラメータクラス</param>
    ''' <param name="objCsComboBox">カラー送信パラメータクラス</param>
    ''' <remarks></remarks>
    Public Sub GetEnabledData(ByRef strPcData As String, ByRef strPbData As String, _
                            ByRef strScData As String, _
                            ByRef objPcComboBox As Parameter.CComboBox, _
                            ByRef objPbComboBox As Parameter.CComboBox, _
                            ByRef objCsComboBox As Parameter.CComboBox)

        'チェックボックスの設定
        If ctlEnabled.Checked = True Then
            ' Called only in multiple edit. A combo with no selected value yields "True" as the
            ' stored value.
            With cmbEnableColorPrint
                strPcData = .SelectedValue
                If strPcData Is Nothing = True Then
                    strPcData = "True"
                End If
            End With
            With cmbEnableMonoPrint
                strPbData = .SelectedValue
                If strPbData Is Nothing = True Then
                    strPbData = "True"
                End If
            End With
            With cmbEnableColorSend
                strScData = .SelectedValue
                If strScData Is Nothing = True Then
                    strScData = "True"
                End If
            End With

            ' With the box ticked, all three values are marked as Equals with a Checked state, so
            ' they apply to every selected track.
            objPcComboBox.Equals = True
            objPcComboBox.CheckState = CheckState.Checked
            objPbComboBox.Equals = True
            objPbComboBox.CheckState = CheckState.Checked
            objCsComboBox.Equals = True
            objCsComboBox.CheckState = CheckState.Checked
        Else
            ' With the box cleared, the values are emptied and all three Equals flags are set to
            ' False.
            strPcData = ""
            strPbData = ""
            strScData = ""
            objPcComboBox.Equals = False
            objPbComboBox.Equals = False
            objCsComboBox.Equals = False
        End If
    End Sub
#End Region

End Class

End Namespace
