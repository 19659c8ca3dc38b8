Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent

Namespace GUI.MdiChild.AdminSetting.UserControl

    ''' <summary>
    ''' A user name with a password that a checkbox switches on. The values passed to SetData are
    ''' kept, so a disabled control still reports them from GetData and GetValue.
    ''' </summary>
    Public Class UCtlAdminNamePassword

#Region " イベント "
        ''' <summary> データの変更時に発生します(文字入力、チェック変更、SetData) </summary>
        Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
#End Region

#Region " プロパティ "
        ''' <summary> ユーザ名のタイトル </summary>
        Public Property TitleTextUserName() As String
            Get
                ' The title properties only set label or checkbox text. GetText builds its prefix
                ' from myItemName, not from these titles.
                Return lblUserName_Acs.Text
            End Get
            Set(ByVal Value As String)
                lblUserName_Acs.Text = Value
            End Set
        End Property

        ''' <summary> パスワード設定チェックボックスのテキスト </summary>
        Public Property TitleEnablePassword() As String
            Get
                Return chkEnablePassword_Acs.Text
            End Get
            Set(ByVal Value As String)
                chkEnablePassword_Acs.Text = Value
            End Set
        End Property

        ''' <summary> パスワードのタイトル </summary>
        Public Property TitleTextPassword() As String
            Get
                Return lblPassword_Acs.Text
            End Get
            Set(ByVal Value As String)
                lblPassword_Acs.Text = Value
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
        ' 一覧表示の項目名(ユーザ名=xxx のユーザ名)
        Private myItemName As String
        ' スプレッド表示の変更
        Private myDispSpread As CConst.DoDispValueOnSpread

        ' Update対象外の場合の値を保持する
        Private myInitUserName As String
        Private myInitPasswordEnable As Boolean
        Private myInitPassword As String
#End Region

#Region " 公開メソッド "

        ''' <summary>
        ''' データ設定処理
        ''' </summary>
        Public Sub SetData(ByVal _UserName As String, ByVal _IsPasswordEnable As Boolean, ByVal _Password As String)
            ' Each assignment can raise the box's or checkbox's change event, and the handlers
            ' below pass it on as DataChanged.
            Me.txtUserName.Text = _UserName
            Me.chkEnablePassword_Acs.Checked = _IsPasswordEnable
            Me.txtPassword.Text = _Password

            ' The saved copies are returned by GetData while the control is disabled. The saved
            ' password is also returned whenever the password is switched off.
            myInitUserName = _UserName
            myInitPasswordEnable = _IsPasswordEnable
            myInitPassword = _Password

            ' Setting Checked raises CheckedChanged only when it changes; this covers the rest.
            SetControlEnabled(_IsPasswordEnable)
        End Sub

        ''' <summary>
        ''' データ取得処理
        ''' </summary>
        Public Sub GetData(ByRef _UserName As String, ByRef _IsPasswordEnable As Boolean, ByRef _Password As String)
            ' Enabled also reads False under a disabled parent container, which selects the saved
            ' values too.
            If Me.Enabled Then
                _UserName = Me.txtUserName.Text
                _IsPasswordEnable = Me.chkEnablePassword_Acs.Checked
                ' With the password switched off the loaded password is kept, not the typed one.
                If Me.chkEnablePassword_Acs.Checked Then
                    _Password = Me.txtPassword.Text
                Else
                    _Password = myInitPassword
                End If
            Else
                _UserName = myInitUserName
                _IsPasswordEnable = myInitPasswordEnable
                _Password = myInitPassword
            End If
        End Sub

        ''' <summary>
        ''' テキスト取得処理
        ''' </summary>
        ''' <returns>表示用テキスト 例: "ユーザ名=admin, パスワード設定あり"(パスワードは表示しない)</returns>
        Public Function GetText() As String
            ' InitControl must run before this, since the else branch and both password messages
            ' use myParameterInfo.
            If Me.Enabled Or CConst.GetDoDispValueOnSpread(myDispSpread) Then
                Dim strUserName As String = ""
                Dim blnPasswordEnable As Boolean
                Dim strPassword As String = ""
                ' Reading through GetData means a disabled control shown on the spread lists the
                ' SetData values. The password is fetched here but never added to the text.
                GetData(strUserName, blnPasswordEnable, strPassword)

                Dim strResult As String = ""
                ' VB compares Nothing as equal to "", so an item name that is Nothing also adds no
                ' prefix. Item name "ユーザ名" with user "admin" starts the text with "ユーザ名=admin, ".
                If myItemName <> "" Then
                    strResult = myItemName & "="
                End If
                ' The separator is added even for an empty user name, so the text then begins with
                ' ", " followed by the password message.
                strResult &= strUserName & ", "
                If blnPasswordEnable Then
                    strResult &= myParameterInfo.PasswordEnableMessage
                Else
                    strResult &= myParameterInfo.PasswordDisableMessage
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
        ''' <returns>例: "admin,True,pass"、パスワードなしは "admin,False"</returns>
        Public Function CreateValueList(ByVal _UserName As String, ByVal _IsPasswordEnable As Boolean, ByVal _Password As String) As String
            ' The third field appears only when the flag is True, so a reader of this string must
            ' check the second field to know whether a password follows. A password passed with
            ' False is dropped.
            If _IsPasswordEnable Then
                Return _UserName & "," & CStr(_IsPasswordEnable) & "," & _Password
            Else
                Return _UserName & "," & CStr(_IsPasswordEnable)
            End If
        End Function

        ''' <summary>
        ''' 値の取得処理
        ''' </summary>
        Public Function GetValue() As String
            ' GetData chooses the source by Enabled and by the password checkbox, so this value
            ' uses the same data as GetText plus the password.
            Dim strUserName As String = ""
            Dim blnPasswordEnable As Boolean
            Dim strPassword As String = ""
            GetData(strUserName, blnPasswordEnable, strPassword)
            Return CreateValueList(strUserName, blnPasswordEnable, strPassword)
        End Function

        ''' <summary>
        ''' 初期化処理
        ''' </summary>
        ''' <param name="objDefineUserName">ユーザ名の定義</param>
        ''' <param name="objDefinePassword">パスワードの定義</param>
        ''' <param name="objToolTip"></param>
        ''' <param name="objParameterInfo"></param>
        ''' <param name="strItemName">一覧表示の項目名</param>
        ''' <param name="enmDispSpread"></param>
        Public Sub InitControl(ByVal objDefineUserName As CDefineItem, _
                               ByVal objDefinePassword As CDefineItem, _
                               ByRef objToolTip As ToolTip, _
                               ByVal objParameterInfo As CParameterInfo, _
                               ByVal strItemName As String, _
                               Optional ByVal enmDispSpread As CConst.DoDispValueOnSpread = CConst.DoDispValueOnSpread.Yes)
            ' All three fields feed GetText, so InitControl must run before any text is requested.
            ' An empty strItemName drops the "name=" prefix.
            myParameterInfo = objParameterInfo
            myItemName = strItemName
            myDispSpread = enmDispSpread

            Me.txtUserName.InitControl(objDefineUserName, PsaInputText.ControlType.Normal, Me.lblUserName_Acs, Nothing, objToolTip)
            Me.txtPassword.InitControl(objDefinePassword, PsaInputText.ControlType.Password, Me.lblPassword_Acs, Nothing, objToolTip)
            ' This does not set the password box's enabled state. SetData and the checkbox handler
            ' set it through SetControlEnabled.
            CCheckBox.InitControl(Me.chkEnablePassword_Acs, objToolTip)
        End Sub
#End Region

#Region " 内部処理 "
        ''' <summary>
        ''' The password entry is open only while its checkbox is checked.
        ''' </summary>
        Private Sub SetControlEnabled(ByVal blnEnabled As Boolean)
            ' The label is dimmed together with its box. The checkbox itself stays enabled, so the
            ' password can always be switched back on.
            Me.lblPassword_Acs.Enabled = blnEnabled
            Me.txtPassword.Enabled = blnEnabled
        End Sub

        Private Sub chkEnablePassword_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkEnablePassword_Acs.CheckedChanged
            ' The enabled state is updated before DataChanged, so listeners see the password entry
            ' already opened or closed.
            SetControlEnabled(Me.chkEnablePassword_Acs.Checked)
            RaiseEvent DataChanged(Me, e)
        End Sub

        ''' <summary>
        ''' User name and password edits change no enabled state, so these handlers only raise
        ''' DataChanged.
        ''' </summary>
        Private Sub txtUserName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUserName.TextChanged
            RaiseEvent DataChanged(Me, e)
        End Sub

        Private Sub txtPassword_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPassword.TextChanged
            RaiseEvent DataChanged(Me, e)
        End Sub
#End Region

    End Class
End Namespace
