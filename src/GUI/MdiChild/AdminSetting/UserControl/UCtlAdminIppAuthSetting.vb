Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library

Namespace GUI.MdiChild.AdminSetting.UserControl
    ''' <summary>
    ''' IPP authentication: enable, type, user, password and realm. The values passed to SetData
    ''' are kept, so a disabled control still reports them; GetData also reports the type given
    ''' while no item of its list is selected.
    ''' </summary>
    Public Class UCtlAdminIppAuthSetting

#Region " イベント "
        ''' <summary>
        ''' Raised by the single handler at the end for both checkboxes, the type list and all three
        ''' text boxes.
        ''' </summary>
        Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
#End Region

#Region " プロパティ "
        ''' <summary>
        ''' 説明用テキスト
        ''' </summary>
        Public Property [HelpText]() As String
            Set(ByVal value As String)
                Me.lblDetail.Text = value
            End Set
            Get
                Return Me.lblDetail.Text
            End Get
        End Property
#End Region

#Region " Member "
        Private myParameterInfo As CParameterInfo
        Private myDispSpread As CConst.DoDispValueOnSpread
        Private myInitEnable As Boolean
        ''' <summary>
        ''' Kept exactly as SetData received it, so GetData can return it when the list has no
        ''' selection.
        ''' </summary>
        Private myInitAuthenticationType As String
        Private myInitUserName As String
        Private myInitPasswordEnable As Boolean
        Private myInitPassword As String
        Private myInitRealm As String
#End Region

#Region " 公開メソッド "
        ''' <summary>
        ''' データ設定処理
        ''' </summary>
        Public Sub SetData(ByVal _Enable As Boolean, ByVal _AuthenticationType As String, ByVal _UserName As String, _
                           ByVal _PasswordEnable As Boolean, ByVal _Password As String, ByVal _Realm As String)
            Me.chkEnable_Acs.Checked = _Enable
            ' If this leaves no item selected, GetData still reports _AuthenticationType through
            ' the saved copy.
            Me.cmbAuthenticationType.SelectedValue = _AuthenticationType
            Me.txtUserName.Text = _UserName
            Me.chkEnablePassword_Acs.Checked = _PasswordEnable
            Me.txtPassword.Text = _Password
            Me.txtRealm.Text = _Realm
            ' The six saved values mirror the arguments one to one. GetData and GetValue return
            ' them while the control is disabled.
            myInitEnable = _Enable
            myInitAuthenticationType = _AuthenticationType
            myInitUserName = _UserName
            myInitPasswordEnable = _PasswordEnable
            myInitPassword = _Password
            myInitRealm = _Realm
        End Sub

        ''' <summary>
        ''' データ取得処理
        ''' </summary>
        Public Sub GetData(ByRef _Enable As Boolean, ByRef _AuthenticationType As String, ByRef _UserName As String, _
                           ByRef _PasswordEnable As Boolean, ByRef _Password As String, ByRef _Realm As String)
            If Me.Enabled Then
                _Enable = Me.chkEnable_Acs.Checked
                ' A SelectedIndex of -1 means nothing is selected. In that case the type stored by
                ' SetData is returned instead of converting an empty selection.
                _AuthenticationType = If(Me.cmbAuthenticationType.SelectedIndex >= 0, CStr(Me.cmbAuthenticationType.SelectedValue), myInitAuthenticationType)
                _UserName = Me.txtUserName.Text
                _PasswordEnable = Me.chkEnablePassword_Acs.Checked
                ' The password box is read whatever state the password checkbox is in, so an
                ' unchecked checkbox still hands back the box text.
                _Password = Me.txtPassword.Text
                _Realm = Me.txtRealm.Text
            Else
                _Enable = myInitEnable
                _AuthenticationType = myInitAuthenticationType
                _UserName = myInitUserName
                _PasswordEnable = myInitPasswordEnable
                _Password = myInitPassword
                _Realm = myInitRealm
            End If
        End Sub

        ''' <summary>
        ''' テキスト取得処理。パスワードは表示しない
        ''' </summary>
        Public Function GetText() As String
            If Me.Enabled Or CConst.GetDoDispValueOnSpread(myDispSpread) Then
                ' With authentication switched off, only the off message is listed and the other
                ' fields are left out.
                If Not Me.chkEnable_Acs.Checked Then
                    Return myParameterInfo.OffMessage
                End If
                ' The combo's display Text is used here, not its value, and the password never
                ' appears: the on message, type text, user and realm are joined by ", ".
                Return myParameterInfo.OnMessage & ", " & Me.cmbAuthenticationType.Text & ", " & Me.txtUserName.Text & ", " & Me.txtRealm.Text
            End If
            Return myParameterInfo.GetNoSettingMessage()
        End Function

        ''' <summary>
        ''' 値の取得処理
        ''' </summary>
        Public Function CreateValueList(ByVal _Enable As Boolean, ByVal _AuthenticationType As String, ByVal _UserName As String, _
                                        ByVal _PasswordEnable As Boolean, ByVal _Password As String, ByVal _Realm As String) As String
            ' CStr on a Boolean gives "True" or "False". So enabled with type "t", user "u",
            ' password on with "p" and realm "r" yields "True,t,u,True,p,r", and all six fields
            ' are written even when the password is switched off.
            Return CStr(_Enable) & "," & _AuthenticationType & "," & _UserName & "," & CStr(_PasswordEnable) & "," & _Password & "," & _Realm
        End Function

        ''' <summary>
        ''' 値の取得処理
        ''' </summary>
        Public Function GetValue() As String
            If Me.Enabled Then
                ' While enabled, the current controls feed CreateValueList directly instead of
                ' going through GetData.
                Return CreateValueList(Me.chkEnable_Acs.Checked, CStr(Me.cmbAuthenticationType.SelectedValue), Me.txtUserName.Text, _
                                       Me.chkEnablePassword_Acs.Checked, Me.txtPassword.Text, Me.txtRealm.Text)
            End If
            Return CreateValueList(myInitEnable, myInitAuthenticationType, myInitUserName, myInitPasswordEnable, myInitPassword, myInitRealm)
        End Function

        ''' <summary>
        ''' 初期化処理。objDefine は定義情報の IppAuthentication（AuthenticationType, UserName, Password, Realm を持つ）
        ''' </summary>
        Public Sub InitControl(ByVal objDefine As Object, _
                               ByVal aryComboList As ArrayList, _
                               ByVal objParameterInfo As CParameterInfo, _
                               ByRef objToolTip As ToolTip, _
                               Optional ByVal enmDispSpread As CConst.DoDispValueOnSpread = CConst.DoDispValueOnSpread.Yes)
            myParameterInfo = objParameterInfo
            myDispSpread = enmDispSpread
            CCheckBox.InitControl(Me.chkEnable_Acs, objToolTip)
            CCheckBox.InitControl(Me.chkEnablePassword_Acs, objToolTip)
            CFormUtility.SetComboBoxItem(Me.cmbAuthenticationType, aryComboList)
            ' objDefine is typed Object, so AuthenticationType, UserName, Password and Realm are
            ' resolved by late binding at run time. An object lacking one of them fails on these
            ' lines rather than at compile time.
            CComboBox.InitControl(objDefine.AuthenticationType, Me.cmbAuthenticationType, Me.lblAuthType_Acs, objToolTip)
            Me.txtUserName.InitControl(objDefine.UserName, PsaInputText.ControlType.Normal, Me.lblUserName_Acs, Nothing, objToolTip)
            ' The password box is the Password control type and, unlike the other three inputs,
            ' gets no label.
            Me.txtPassword.InitControl(objDefine.Password, PsaInputText.ControlType.Password, Nothing, Nothing, objToolTip)
            Me.txtRealm.InitControl(objDefine.Realm, PsaInputText.ControlType.Normal, Me.lblRealm_Acs, Nothing, objToolTip)
        End Sub
#End Region

#Region " 内部処理 "
        ''' <summary>
        ''' The Handles clause attaches this one handler to all six inputs. Each passes this control
        ''' as sender, including for the changes SetData makes.
        ''' </summary>
        Private Sub chkEnable_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles chkEnable_Acs.CheckedChanged, chkEnablePassword_Acs.CheckedChanged, cmbAuthenticationType.SelectedIndexChanged, _
                    txtUserName.TextChanged, txtPassword.TextChanged, txtRealm.TextChanged
            RaiseEvent DataChanged(Me, e)
        End Sub
#End Region

    End Class
End Namespace
