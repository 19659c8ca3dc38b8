Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DefMailSend = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DeviceInfoDetail.Parameter.MailSend

Namespace GUI.MdiChild.AdminSetting.UserControl

    ''' <summary>
    ''' The authentication of mail sending: the type (Off, PopBeforeSmtp, SmtpAuthentication,
    ''' Both), the POP-before-SMTP time, and the SMTP user, password and realm. Only the inputs
    ''' the chosen type uses are open. The values passed to SetData are kept, so a disabled
    ''' control still reports them from GetData and GetValue.
    ''' </summary>
    Public Class UCtlAdminSmtpAuthSetting

#Region " 定数 "
        ''' <summary>
        ''' These three values are compared with the combo's selected value and with the stored
        ''' Type. Any other value, such as Off, opens neither group of inputs and adds nothing after
        ''' the type to the list text or the value.
        ''' </summary>
        Private Const TYPE_POP_BEFORE_SMTP As String = "PopBeforeSmtp"
        Private Const TYPE_SMTP_AUTHENTICATION As String = "SmtpAuthentication"
        Private Const TYPE_BOTH As String = "Both"
#End Region

#Region " イベント "
        ''' <summary> データの変更時に発生します(選択、文字入力、チェック変更、SetData) </summary>
        Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
#End Region

#Region " プロパティ "
        ''' <summary>
        ''' Each title property sets only the label text. GetText uses the names captured in
        ''' InitControl, so a title changed after InitControl does not reach the list text.
        ''' </summary>
        Public Property TitleAuthMode() As String
            Get
                Return lblAuthMode_Acs.Text
            End Get
            Set(ByVal Value As String)
                lblAuthMode_Acs.Text = Value
            End Set
        End Property

        Public Property TitleSmtpTime() As String
            Get
                Return lblSmtpTime_Acs.Text
            End Get
            Set(ByVal Value As String)
                lblSmtpTime_Acs.Text = Value
            End Set
        End Property

        Public Property TitleUserName() As String
            Get
                Return lblUserName_Acs.Text
            End Get
            Set(ByVal Value As String)
                lblUserName_Acs.Text = Value
            End Set
        End Property

        Public Property TitleEnablePassword() As String
            Get
                Return chkEnablePassword_Acs.Text
            End Get
            Set(ByVal Value As String)
                chkEnablePassword_Acs.Text = Value
            End Set
        End Property

        Public Property TitlePassword() As String
            Get
                Return lblPassword_Acs.Text
            End Get
            Set(ByVal Value As String)
                lblPassword_Acs.Text = Value
            End Set
        End Property

        Public Property TitleRealm() As String
            Get
                Return lblRealm_Acs.Text
            End Get
            Set(ByVal Value As String)
                lblRealm_Acs.Text = Value
            End Set
        End Property

        ''' <summary> 説明用テキスト </summary>
        Public Property HelpText() As String
            Get
                Return lblDetail.Text
            End Get
            Set(ByVal Value As String)
                lblDetail.Text = Value
            End Set
        End Property
#End Region

#Region " Member "
        ' パラメータ情報
        Private myParameterInfo As CParameterInfo
        ' スプレッド表示の変更
        Private myDispSpread As CConst.DoDispValueOnSpread
        ' 一覧表示の項目名(InitControl 時のタイトル)
        Private mySmtpTimeName As String
        ''' <summary>
        ''' Like mySmtpTimeName, these hold the label names taken in InitControl and serve as the
        ''' "name=" prefixes in GetText. They stay Nothing until InitControl runs.
        ''' </summary>
        Private myUserName As String
        Private myRealmName As String
        ' Update対象外の場合の値を保持する
        Private myInitValue As New CMailSendAuthentication
#End Region

#Region " 公開メソッド "
        ''' <summary>
        ''' データ設定処理
        ''' </summary>
        Public Sub SetData(ByVal _Value As CMailSendAuthentication)
            With _Value
                ' Once InitControl has attached its handler, this can raise SelectedValueChanged.
                ' That handler updates the enabled states and raises DataChanged before the
                ' remaining fields are assigned.
                Me.cmbAuthMode.SelectedValue = .Type
                Me.txtSmtpTime.Text = .PopBeforeSmtpSetting
                Me.txtUserName.Text = .SmtpAuthSetting.User
                Me.chkEnablePassword_Acs.Checked = .SmtpAuthSetting.IsPasswordEnable
                Me.txtPassword.Text = .SmtpAuthSetting.Password
                Me.txtRealm.Text = .SmtpAuthSetting.Realm

                ' The values are copied, so later edits of the caller's object do not reach them.
                myInitValue.Type = .Type
                myInitValue.PopBeforeSmtpSetting = .PopBeforeSmtpSetting
                myInitValue.SmtpAuthSetting.User = .SmtpAuthSetting.User
                myInitValue.SmtpAuthSetting.IsPasswordEnable = .SmtpAuthSetting.IsPasswordEnable
                myInitValue.SmtpAuthSetting.Password = .SmtpAuthSetting.Password
                myInitValue.SmtpAuthSetting.Realm = .SmtpAuthSetting.Realm
            End With
            ' The value-change event fires only on an actual change, and when it did fire the
            ' password checkbox still held its old state, so this final call brings every enabled
            ' state in line with the new data.
            SetControlEnabled()
        End Sub

        ''' <summary>
        ''' データ取得処理(渡されたオブジェクトの値を書き換える)
        ''' </summary>
        Public Sub GetData(ByRef _Value As CMailSendAuthentication)
            ' Enabled also reads False under a disabled parent container, which returns the saved
            ' copy instead.
            If Me.Enabled Then
                ' The caller's object is filled in place; GetText and GetValue each pass a new
                ' CMailSendAuthentication to be filled.
                With _Value
                    .Type = CStr(Me.cmbAuthMode.SelectedValue)
                    ' The time and SMTP fields are read even when the chosen type does not use
                    ' them. GetText and CreateValueList then keep only the fields the type uses.
                    .PopBeforeSmtpSetting = Me.txtSmtpTime.Text
                    .SmtpAuthSetting.User = Me.txtUserName.Text
                    .SmtpAuthSetting.IsPasswordEnable = Me.chkEnablePassword_Acs.Checked
                    ' With the password switched off the loaded password is kept.
                    If Me.chkEnablePassword_Acs.Checked Then
                        .SmtpAuthSetting.Password = Me.txtPassword.Text
                    Else
                        .SmtpAuthSetting.Password = myInitValue.SmtpAuthSetting.Password
                    End If
                    .SmtpAuthSetting.Realm = Me.txtRealm.Text
                End With
            Else
                With _Value
                    .Type = myInitValue.Type
                    .PopBeforeSmtpSetting = myInitValue.PopBeforeSmtpSetting
                    .SmtpAuthSetting.User = myInitValue.SmtpAuthSetting.User
                    .SmtpAuthSetting.IsPasswordEnable = myInitValue.SmtpAuthSetting.IsPasswordEnable
                    .SmtpAuthSetting.Password = myInitValue.SmtpAuthSetting.Password
                    .SmtpAuthSetting.Realm = myInitValue.SmtpAuthSetting.Realm
                End With
            End If
        End Sub

        ''' <summary>
        ''' テキスト取得処理
        ''' </summary>
        ''' <returns>例: "SMTP認証, ユーザID=user, パスワード設定あり, Realm=r"(パスワードは表示しない)</returns>
        Public Function GetText() As String
            ' InitControl must have run, because the else branch and the password messages use
            ' myParameterInfo.
            If Me.Enabled Or CConst.GetDoDispValueOnSpread(myDispSpread) Then
                Dim objValue As New CMailSendAuthentication
                GetData(objValue)

                ' The text starts with the combo's display text, while the checks below test the
                ' type value returned by GetData.
                Dim strResult As String = Me.cmbAuthMode.Text
                If UsesPopBeforeSmtp(objValue.Type) Then
                    ' Only PopBeforeSmtp and Both add the time. For example, type "Both" with time
                    ' "5" continues with ", <time name>=5".
                    strResult &= ", " & mySmtpTimeName & "=" & objValue.PopBeforeSmtpSetting
                End If
                If UsesSmtpAuthentication(objValue.Type) Then
                    With objValue.SmtpAuthSetting
                        ' SmtpAuthentication and Both add the user, the password message and the
                        ' realm in that order. The password itself is never shown.
                        strResult &= ", " & myUserName & "=" & .User & ", "
                        If .IsPasswordEnable Then
                            strResult &= myParameterInfo.PasswordEnableMessage
                        Else
                            strResult &= myParameterInfo.PasswordDisableMessage
                        End If
                        strResult &= ", " & myRealmName & "=" & .Realm
                    End With
                End If
                Return strResult
            Else
                ' 無効時
                Return myParameterInfo.GetNoSettingMessage()
            End If
        End Function

        ''' <summary>
        ''' 一覧画面に格納する値の作成
        ''' </summary>
        ''' <returns>種別と、その種別が使う値だけをカンマで並べた文字列 例: "Both,5,user,realm,True,pass"</returns>
        Public Function CreateValueList(ByVal _Type As String, ByVal _PopBeforeSmtpSetting As String, _
                                        ByVal _User As String, ByVal _IsPasswordEnable As Boolean, _
                                        ByVal _Password As String, ByVal _Realm As String) As String
            ' After the type, the fields go time, user, realm, flag, password, which differs from
            ' the parameter order. ("SmtpAuthentication", "5", "u", False, "p", "r") gives
            ' "SmtpAuthentication,u,r,False", so the time and the password are both left out.
            Dim strResult As String = _Type
            If UsesPopBeforeSmtp(_Type) Then
                strResult &= "," & _PopBeforeSmtpSetting
            End If
            If UsesSmtpAuthentication(_Type) Then
                strResult &= "," & _User & "," & _Realm & "," & CStr(_IsPasswordEnable)
                ' The password is appended only when the flag is True, so with the password off
                ' the string ends at the flag.
                If _IsPasswordEnable Then
                    strResult &= "," & _Password
                End If
            End If
            Return strResult
        End Function

        ''' <summary>
        ''' 値の取得処理
        ''' </summary>
        Public Function GetValue() As String
            ' Going through GetData applies the same Enabled and password-checkbox rules as
            ' GetText before the type decides which fields are kept.
            Dim objValue As New CMailSendAuthentication
            GetData(objValue)
            With objValue
                Return CreateValueList(.Type, .PopBeforeSmtpSetting, .SmtpAuthSetting.User, _
                                       .SmtpAuthSetting.IsPasswordEnable, .SmtpAuthSetting.Password, .SmtpAuthSetting.Realm)
            End With
        End Function

        ''' <summary>
        ''' 初期化処理
        ''' </summary>
        ''' <param name="objDefine">認証の定義(種別、POP before SMTP、SMTP認証)</param>
        ''' <param name="aryComboList">認証種別の CComboBoxListItem のリスト</param>
        Public Sub InitControl(ByVal objDefine As DefMailSend.CAuthentication, _
                               ByVal aryComboList As ArrayList, _
                               ByVal objParameterInfo As CParameterInfo, _
                               ByRef objToolTip As ToolTip, _
                               Optional ByVal enmDispSpread As CConst.DoDispValueOnSpread = CConst.DoDispValueOnSpread.Yes)
            ' Call InitControl once: each call runs the AddHandler at its end again, so a second
            ' call would run the type-change handler twice per change. Before InitControl, a type
            ' set by SetData raises no change event.
            CFormUtility.SetComboBoxItem(Me.cmbAuthMode, aryComboList)

            myParameterInfo = objParameterInfo
            myDispSpread = enmDispSpread
            ' Taken before the inputs add their necessary marks to the labels.
            mySmtpTimeName = CTitle.GetItemName(Me.lblSmtpTime_Acs.Text)
            myUserName = CTitle.GetItemName(Me.lblUserName_Acs.Text)
            myRealmName = CTitle.GetItemName(Me.lblRealm_Acs.Text)

            CComboBox.InitControl(objDefine.Type, Me.cmbAuthMode, Me.lblAuthMode_Acs, objToolTip)
            Me.txtSmtpTime.InitControl(objDefine.PopBeforeSmtpSetting, PsaInputText.ControlType.Numeric, Me.lblSmtpTime_Acs, Nothing, objToolTip)
            With objDefine.SmtpAuthSetting
                Me.txtUserName.InitControl(.User, PsaInputText.ControlType.Normal, Me.lblUserName_Acs, Nothing, objToolTip)
                Me.txtPassword.InitControl(.Password, PsaInputText.ControlType.Password, Me.lblPassword_Acs, Nothing, objToolTip)
                ' The define holds no realm item, so the realm gets no length limit.
                Me.txtRealm.InitControl(Nothing, PsaInputText.ControlType.Normal, Me.lblRealm_Acs, Nothing, objToolTip)
            End With
            CCheckBox.InitControl(Me.chkEnablePassword_Acs, objToolTip)

            ' Bound after the list is loaded, so loading the list raises no DataChanged.
            AddHandler Me.cmbAuthMode.SelectedValueChanged, AddressOf cmbAuthMode_SelectedValueChanged
        End Sub
#End Region

#Region " 内部処理 "
        Private Shared Function UsesPopBeforeSmtp(ByVal strType As String) As Boolean
            ' VB string = treats Nothing as equal to "", so a missing type matches no constant and
            ' both checks return False.
            Return strType = TYPE_POP_BEFORE_SMTP OrElse strType = TYPE_BOTH
        End Function

        Private Shared Function UsesSmtpAuthentication(ByVal strType As String) As Boolean
            Return strType = TYPE_SMTP_AUTHENTICATION OrElse strType = TYPE_BOTH
        End Function

        ''' <summary>
        ''' Opens the inputs the chosen type uses; the password also needs its checkbox.
        ''' </summary>
        Private Sub SetControlEnabled()
            ' The type is read from the combo rather than from the saved copy, so the enabled
            ' states follow what is shown even while the whole control is disabled.
            Dim strType As String = CStr(Me.cmbAuthMode.SelectedValue)
            Dim blnPop As Boolean = UsesPopBeforeSmtp(strType)
            Dim blnSmtp As Boolean = UsesSmtpAuthentication(strType)

            Me.lblSmtpTime_Acs.Enabled = blnPop
            Me.txtSmtpTime.Enabled = blnPop
            Me.lblUserName_Acs.Enabled = blnSmtp
            Me.txtUserName.Enabled = blnSmtp
            ' The password checkbox follows only the type, so its checked state survives switching
            ' SMTP authentication off and back on.
            Me.chkEnablePassword_Acs.Enabled = blnSmtp
            ' The password entry needs both conditions. With type "Both" and the checkbox
            ' unchecked, the label and box stay closed, and a checked box under "PopBeforeSmtp"
            ' keeps them closed too.
            Me.lblPassword_Acs.Enabled = blnSmtp AndAlso Me.chkEnablePassword_Acs.Checked
            Me.txtPassword.Enabled = blnSmtp AndAlso Me.chkEnablePassword_Acs.Checked
            Me.lblRealm_Acs.Enabled = blnSmtp
            Me.txtRealm.Enabled = blnSmtp
        End Sub

        ''' <summary>
        ''' This handler is attached by AddHandler in InitControl rather than by a Handles clause.
        ''' Enabled states are refreshed before listeners hear of the change.
        ''' </summary>
        Private Sub cmbAuthMode_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            SetControlEnabled()
            RaiseEvent DataChanged(Me, e)
        End Sub

        Private Sub chkEnablePassword_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkEnablePassword_Acs.CheckedChanged
            ' Toggling the password checkbox opens or closes the password entry through the same
            ' rule that a type change uses.
            SetControlEnabled()
            RaiseEvent DataChanged(Me, e)
        End Sub

        ''' <summary>
        ''' Text edits change no enabled state, so this handler only forwards DataChanged with this
        ''' control as sender.
        ''' </summary>
        Private Sub txtData_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
                    Handles txtSmtpTime.TextChanged, txtUserName.TextChanged, txtPassword.TextChanged, txtRealm.TextChanged
            RaiseEvent DataChanged(Me, e)
        End Sub
#End Region

    End Class
End Namespace
