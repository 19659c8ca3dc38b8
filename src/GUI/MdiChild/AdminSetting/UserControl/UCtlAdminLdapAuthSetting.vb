' Edits the LDAP authentication settings of one server entry: a method combo plus user name,
' password-enable check, password and domain name, all taken from the first entry of the server's
' authentication user list. InitControl prepares the combo, the inputs, the column captions and
' the parameter info, and hooks the combo's change handler. SetData then loads a server object,
' snapshots its values into the myInit fields and seeds the myRe fields. Changing the method runs
' SetEnabled, which refills the text boxes from the myRe fields, blanks those the method does not
' use and sets which controls are enabled. GetData, GetValue and GetText read back through the
' GetDisp functions, which fall back to the snapshot for any disabled control.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects
Namespace GUI.MdiChild.AdminSetting.UserControl
  Partial Public Class UCtlAdminLdapAuthSetting
    Inherits System.Windows.Forms.UserControl

#Region " 定数 "

#End Region

#Region " イベント定義 "
		''' <summary>
		''' Raised after every change to the combo, the check box or any of the three text boxes,
		''' including changes made in code, so SetData and SetTextBoxValue also raise it.
		''' </summary>
		Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

#End Region

#Region " コンストラクタ "
    Public Sub New()
      InitializeComponent()
    End Sub
#End Region

#Region " プロパティー "
    ''' <summary>
    ''' The Title and HelpText properties read and write the caption controls directly; nothing is
    ''' stored apart from the control text.
    ''' </summary>
    Public Property TitleAuthMode() As String
      Get
        Return lblAuthType_Acs.Text
      End Get
      Set(ByVal value As String)
        lblAuthType_Acs.Text = value
      End Set
    End Property
    Public Property TitleUserName() As String
      Get
        Return lblUserName_Acs.Text
      End Get
      Set(ByVal value As String)
        lblUserName_Acs.Text = value
      End Set
    End Property
    Public Property TitleEnablePassword() As String
      Get
        Return chkEnablePassword_Acs.Text
      End Get
      Set(ByVal value As String)
        chkEnablePassword_Acs.Text = value
      End Set
    End Property
    Public Property TitlePassword() As String
      Get
        Return lblPassword_Acs.Text
      End Get
      Set(ByVal value As String)
        lblPassword_Acs.Text = value
      End Set
		End Property
		Public Property TitleDomainName() As String
			Get
				Return lblDomainName_Acs.Text
			End Get
			Set(ByVal value As String)
				lblDomainName_Acs.Text = value
			End Set
		End Property
		Public Property HelpText() As String
      Get
        Return lblDetail.Text
      End Get
      Set(ByVal value As String)
        lblDetail.Text = value
      End Set
    End Property
#End Region

#Region " メソッド "


    ''' <summary>
    ''' コントロールにデータを設定する
    ''' </summary>
    ''' <param name="_LdapServer">表示するデータオブジェクト</param>
    ''' <remarks></remarks>
    Public Sub SetData(ByVal _LdapServer As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CLdapServer)
      ' The server's AuthenticationUserList must hold at least one entry, because only index 0 is
      ' read and written here.
      With _LdapServer
        ' Once InitControl has attached the combo handler, this assignment already runs SetEnabled
        ' with the previous myRe values, and the boxes are then overwritten with the loaded data
        ' below.
        Me.cmbAuthenticationType.SelectedValue = .AuthenticationMethod
        With .AuthenticationUserList(0)
          Me.txtUserName.Text = .User
          ' Setting Checked fires chkEnable_Acs_CheckedChanged, which enables the password box
          ' from this flag alone, even for Anonymous; the SetEnabled call at the end corrects
          ' that.
          Me.chkEnablePassword_Acs.Checked = .IsPasswordEnable
          Me.txtPassword.Text = .Password
          Me.txtDomainName.Text = .DomainName
        End With
        ' Snapshot of the loaded values, used later for every control that is disabled and for the
        ' whole control when it is disabled.
        myInitAuthenticationType = .AuthenticationMethod
        With .AuthenticationUserList(0)
          myInitUserName = .User
          myInitIsPasswordEnable = .IsPasswordEnable
          myInitPassword = .Password
          myInitDomainName = .DomainName
          ' The remembered values must be seeded before SetEnabled runs, because SetTextBoxValue
          ' copies them back into the boxes.
          myReUserName = .User
          myRePassword = .Password
          myReDomainName = .DomainName
        End With
        myAuth = .AuthenticationMethod
        ' Applies enabled states and blanking for the loaded method, after the per-field
        ' assignments above have been made.
        SetEnabled(.AuthenticationMethod)
      End With

    End Sub

#Region "DataのGetの両用関数"
#Region "認証種別取得"
    ''' <summary>
    ''' 指定データの認証種別を取得する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetDispAuthenticationType() As String
      ' Each GetDisp function follows the same rule: an enabled control gives its live value, and
      ' a disabled one gives the snapshot. For example, if an entry loaded as ActiveDirectory with
      ' user u1 is switched to Anonymous, the user box is blanked and disabled, yet
      ' GetDispUserName still returns u1.
      If Me.cmbAuthenticationType.Enabled = True Then
        Return Me.cmbAuthenticationType.SelectedValue
      Else
        Return myInitAuthenticationType
      End If
		End Function
#End Region
#Region "ユーザー名"
    ''' <summary>
    ''' 指定データのユーザー名を取得する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetDispUserName() As String
      If Me.txtUserName.Enabled = True Then
        Return Me.txtUserName.Text
      Else
				Return myInitUserName
			End If
    End Function

#End Region
#Region "パスワードの利用可/不可"
    ''' <summary>
    ''' 指定データのパスワードの利用可/不可を取得する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetDispIsPasswordEnable() As Boolean
      ' The check box is enabled exactly when the user name box is, as set in SetEnabled.
      If Me.chkEnablePassword_Acs.Enabled = True Then
        Return Me.chkEnablePassword_Acs.Checked
      Else
				Return myInitIsPasswordEnable
			End If

    End Function
#End Region
#Region "パスワード"
    ''' <summary>
    ''' 指定データのパスワードを取得する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetDispPassword() As String
      ' The password box is also disabled while the check box is unchecked, so unchecking it makes
      ' this return the loaded password rather than the typed text.
      If Me.txtPassword.Enabled = True Then
        Return Me.txtPassword.Text
      Else
        Return myInitPassword
      End If
		End Function
#End Region
#Region "ドメイン名"
    ''' <summary>
    ''' 指定データのドメイン名を取得する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetDispDomainName() As String
      If Me.txtDomainName.Enabled = True Then
        Return Me.txtDomainName.Text
      Else
				Return myInitDomainName
			End If
		End Function
#End Region
#End Region

    ''' <summary>
    ''' コントロールからデータを取得する
    ''' </summary>
    ''' <param name="_LdapServer">取得したデータを設定するデータオブジェクト</param>
    ''' <remarks></remarks>
    Public Sub GetData(ByRef _LdapServer As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CLdapServer)

      ' When the whole control is disabled, the snapshot is written back unchanged, whatever the
      ' child controls show.
      If Me.Enabled = True Then
        With _LdapServer
          .AuthenticationMethod = Me.GetDispAuthenticationType()
          With .AuthenticationUserList(0)
            .User = Me.GetDispUserName
            .IsPasswordEnable = Me.GetDispIsPasswordEnable()
            .Password = Me.GetDispPassword()
            .DomainName = Me.GetDispDomainName()
          End With
        End With
      Else
        With _LdapServer
          .AuthenticationMethod = myInitAuthenticationType
          With .AuthenticationUserList(0)
            .User = myInitUserName
            .IsPasswordEnable = myInitIsPasswordEnable
            .Password = myInitPassword
            .DomainName = myInitDomainName
          End With
        End With
      End If

    End Sub

    ''' <summary>
    ''' 設定テキストの取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetText() As String
      ' Text is built if the control is enabled or if the display mode chosen in InitControl asks
      ' for values to be shown anyway; otherwise the parameter info's no-setting message is
      ' returned.
      If (Me.Enabled = True) Or (DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.GetDoDispValueOnSpread(Me.myDispSpread) = True) Then
        Dim strText As String = ""
        Dim strAuth As String = GetTextAuthentication()
        ' Uses the combo's display text, not its SelectedValue, so the list shows the caption of
        ' the chosen item.
        strText = strText & Me.myAuthenticationTitle & "=" & Me.cmbAuthenticationType.Text
        ' For Anonymous every detail control is disabled, so only the method part is returned.
        If strAuth <> "" Then
          strText = strText & ", " & strAuth
        End If
        Return strText
      Else
        Return myParameterInfo.GetNoSettingMessage
      End If
    End Function

    ''' <summary>
    ''' 設定テキストの取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetTextAuthentication() As String
      ' Only parts for enabled controls are added. For Simple with user u1 and the box checked,
      ' the result is the user-name caption, then =u1, then a comma and the password-enabled
      ' message. The password itself is never included.
      Dim strText As String = ""
      If Me.txtUserName.Enabled = True Then
        strText = strText & Me.myUserNameTitle & "=" & Me.txtUserName.Text
      End If
      If Me.chkEnablePassword_Acs.Enabled = True Then
        If Me.chkEnablePassword_Acs.Checked Then
          strText = strText & ", " & myParameterInfo.PasswordEnableMessage
        Else
          strText = strText & ", " & myParameterInfo.PasswordDisableMessage
        End If
      End If
      If Me.txtDomainName.Enabled = True Then
        strText = strText & ", " & Me.myDomainNameTitle & "=" & Me.txtDomainName.Text
      End If
      Return strText
		End Function

#Region "append for BTS(Gui For DradeVio)T_0000450 Setting info saved in device was displayed incorrectly in List Info "
    ''' <summary>
    ''' CSVファイル出力用文字列の取得
    ''' </summary>
    ''' <param name="_AuthenticationType"></param>
    ''' <param name="_UserName"></param>
    ''' <param name="_EnablePassword"></param>
    ''' <param name="_Password"></param>
    ''' <param name="_DomainName"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function CreateValueList(ByVal _AuthenticationType As String, _
                                    ByVal _UserName As String, _
                                    ByVal _EnablePassword As Boolean, _
                                    ByVal _Password As String, _
                                    ByVal _DomainName As String) As String

      ' Joins the five values with commas in a fixed order; the Boolean becomes True or False. For
      ' example, Simple, u1, True, pw and an empty domain give Simple,u1,True,pw, with a trailing
      ' comma.
      Dim buf As String = ""
      buf = buf & _AuthenticationType & ","
      buf = buf & _UserName & "," & _EnablePassword & "," & _Password & "," & _DomainName

      Return buf
    End Function

    ''' <summary>
    ''' CSV出力の値取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetValue() As String
      ' Mirrors GetData's choice between live values and the snapshot, so the exported values
      ' match what GetData would store.
      If Me.Enabled = True Then
        Return CreateValueList(GetDispAuthenticationType(), GetDispUserName(), GetDispIsPasswordEnable(), GetDispPassword(), GetDispDomainName())
      Else
        Return CreateValueList(myInitAuthenticationType, myInitUserName, myInitIsPasswordEnable, myInitPassword, myInitDomainName)
      End If
    End Function
#End Region
#End Region

#Region "コントロールの内容有効無効スイッチ"
		''' <summary>
		''' The text boxes are refilled and blanked before their enabled state is set, so a field
		''' the method does not use is both empty and disabled.
		''' </summary>
		Private Sub SetEnabled(ByVal strAuthenticationType As String)
			SetTextBoxValue(strAuthenticationType)
			Dim boolEnableUserName As Boolean
			Dim boolEnablePassword As Boolean
			Dim boolEnableDomainName As Boolean
			' Anonymous disables all detail fields, Simple and Sasl keep only the domain disabled,
			' and ActiveDirectory or any unrecognised value enables everything.
			Select Case strAuthenticationType
				Case "Anonymous"
					boolEnableUserName = False
					boolEnablePassword = False
					boolEnableDomainName = False
				Case "ActiveDirectory"
					boolEnableUserName = True
					' The password box follows the current check state, so it stays disabled while
					' password use is unchecked.
					boolEnablePassword = Me.chkEnablePassword_Acs.Checked
					boolEnableDomainName = True
				Case "Simple"
					boolEnableUserName = True
					boolEnablePassword = Me.chkEnablePassword_Acs.Checked
					boolEnableDomainName = False
				Case "Sasl"
					boolEnableUserName = True
					boolEnablePassword = Me.chkEnablePassword_Acs.Checked
					boolEnableDomainName = False
				Case Else
					boolEnableUserName = True
					boolEnablePassword = Me.chkEnablePassword_Acs.Checked
					boolEnableDomainName = True

			End Select

			Me.lblUserName_Acs.Enabled = boolEnableUserName
			Me.txtUserName.Enabled = boolEnableUserName
			' The password-enable check box shares the user name's state, so it cannot be toggled
			' when there is no user name.
			Me.chkEnablePassword_Acs.Enabled = boolEnableUserName
			SetPasswordControlEnabled(boolEnablePassword)
			Me.lblDomainName_Acs.Enabled = boolEnableDomainName
			Me.txtDomainName.Enabled = boolEnableDomainName
		End Sub

		''' <summary>
		''' パスワード入力コントロールの有効無効を設定する
		''' </summary>
		''' <param name="blnEnabledPassword">パスワード入力コントロールを制御する値</param>
		''' <remarks></remarks>
		Private Sub SetPasswordControlEnabled(ByVal blnEnabledPassword As Boolean)

			Me.lblPassword_Acs.Enabled = blnEnabledPassword
			Me.txtPassword.Enabled = blnEnabledPassword

    End Sub

#Region "認証設定にチェンジ"
    ''' <summary>
    ''' Attached only in InitControl, so selection changes made before InitControl do not switch the
    ''' field states.
    ''' </summary>
    Private Sub cmbAuthenticationType_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
      SetEnabled(Me.cmbAuthenticationType.SelectedValue)
      RaiseEvent DataChanged(Me, e)
    End Sub

#End Region
#Region "パスワード変更時"
    Private Sub txtPassword_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPassword.TextChanged
      ' Only non-empty text is remembered, so the blanking done by SetTextBoxValue leaves the
      ' earlier value in myRePassword for later restoration.
      If Me.txtPassword.Text IsNot Nothing And Me.txtPassword.Text.Length > 0 Then
        myRePassword = Me.txtPassword.Text
      End If
      RaiseEvent DataChanged(Me, e)
    End Sub

#End Region
#Region "ユーザー名変更時"
    Private Sub txtUserName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUserName.TextChanged
      If Me.txtUserName.Text IsNot Nothing And Me.txtUserName.Text.Length > 0 Then
        myReUserName = Me.txtUserName.Text
      End If
      RaiseEvent DataChanged(Me, e)
    End Sub

#End Region
#Region "パスワード使用有無変更時"
    ''' <summary>
    ''' Toggles only the password label and box; the other fields keep the state set by SetEnabled.
    ''' </summary>
    Private Sub chkEnable_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkEnablePassword_Acs.CheckedChanged
			SetPasswordControlEnabled(Me.chkEnablePassword_Acs.Checked)
			RaiseEvent DataChanged(Me, e)
    End Sub
#End Region
#Region "ドメイン名変更時"
    Private Sub txtDomainName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDomainName.TextChanged
      ' Example: typing corp under ActiveDirectory stores corp; switching to Simple blanks the
      ' box, but the empty text is not stored, so switching back restores corp.
      If Me.txtDomainName.Text IsNot Nothing And Me.txtDomainName.Text.Length > 0 Then
        myReDomainName = Me.txtDomainName.Text
      End If
      RaiseEvent DataChanged(Me, e)
    End Sub

#End Region

#End Region

#Region "コントロールの初期化"
		''' <summary>
		''' 該当コントロールの初期化処理
		''' </summary>
		''' <remarks></remarks>
		Public Sub InitControl(ByVal objDefineLdapCServer As Define.Objects.DeviceInfoDetail.Parameter.Ldap.CServer, ByVal aryComboList As ArrayList, ByVal objParameterInfo As CParameterInfo, ByRef objToolTip As System.Windows.Forms.ToolTip, Optional ByVal enmDispSpread As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.DoDispValueOnSpread = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.DoDispValueOnSpread.Yes)

			' コンボ項目を設定
			CFormUtility.SetComboBoxItem(Me.cmbAuthenticationType, aryComboList)

			' パラメータ情報クラスを設定
			myParameterInfo = objParameterInfo

			' コントロールの初期化
			'認証種別のConmboBoxを初期化をする
			GUI.UserComponent.CComboBox.InitControl(objDefineLdapCServer.AuthenticationMethod, Me.cmbAuthenticationType, Me.lblAuthType_Acs, objToolTip)
			'認証対象のチェックボックスを初期化をする
			GUI.UserComponent.CCheckBox.InitControl(Me.chkEnablePassword_Acs, objToolTip)
			''認証設定1_ユーザー名のクラスを初期化をする
			Me.txtUserName.InitControl(objDefineLdapCServer.AuthenticationUserList.AuthenticationUser.User, _
												   UserComponent.PsaInputText.ControlType.Traffic, Me.lblUserName_Acs, Nothing, objToolTip)
			'''認証設定1_パスワードのクラスを初期化をする	
			Me.txtPassword.InitControl(objDefineLdapCServer.AuthenticationUserList.AuthenticationUser.Password, _
												   UserComponent.PsaInputText.ControlType.Traffic, Me.lblPassword_Acs, Nothing, objToolTip)
			'''認証設定1_ドメイン名クラスを初期化をする	
			Me.txtDomainName.InitControl(objDefineLdapCServer.AuthenticationUserList.AuthenticationUser.DomainName, _
																UserComponent.PsaInputText.ControlType.TrimHalfWidthAlphabet, Me.lblDomainName_Acs, Nothing, objToolTip)

#Region "項目名の取得"
			' 認証設定タイトルの取得
			Me.myAuthenticationTitle = CResource.GetResource("ColumnName_LdapAuthMethod", "", "")
			' These captions prefix each part of the text that GetText builds.
			Me.myUserNameTitle = CResource.GetResource("ColumnName_LdapUserName", "", "")
			Me.myDomainNameTitle = CResource.GetResource("ColumnName_LdapDomainName", "", "")
#End Region


			' 表示対象章設定
			myDispSpread = enmDispSpread

#Region "replace for BTS(Gui For DradeVio)T_0000014 Can copy adminset to all model if chaged"
			' Added here rather than with Handles, so the method handler is active only after the
			' combo items and the parameter info are set.
			AddHandler Me.cmbAuthenticationType.SelectedValueChanged, AddressOf cmbAuthenticationType_SelectedValueChanged
#End Region
		End Sub
#End Region

#Region "コントロールの値の表示 append for BTS(Gui For DradeVio)T_0000253 Ldap Item Can not change Save in memory when Change anohter Model in Spread "
#Region "テキストボックスへの値設定"
		''' <summary>
		''' テキストボックスへの値設定
		''' </summary>
		''' <param name="strLdapAuthMethod">情報</param>
		''' <remarks></remarks>
		Private Sub SetTextBoxValue(ByVal strLdapAuthMethod As String)
			' Restores the remembered values first, then clears the fields the given method does
			' not use; this also raises the TextChanged handlers, which keep the remembered values
			' because the cleared text is empty.
			Me.txtUserName.Text = myReUserName
			Me.txtPassword.Text = myRePassword
			Me.txtDomainName.Text = myReDomainName
			If strLdapAuthMethod = "Anonymous" Then
				Me.txtUserName.Text = ""
				Me.txtPassword.Text = ""
				Me.txtDomainName.Text = ""
			ElseIf strLdapAuthMethod = "Simple" Then
				Me.txtDomainName.Text = ""
			ElseIf strLdapAuthMethod = "Sasl" Then
				Me.txtDomainName.Text = ""
			End If
		End Sub

#End Region
#End Region

#Region "変数定義 append for BTS(Gui For DradeVio)T_0000437 Enable items will Change seletced when do Reset Function"


#Region "コントロールの内容有効無効スイッチを設置した場合"
#Region "認証設定1"
		''' <summary>
		''' Values exactly as loaded by SetData; they are not changed by editing and serve as the
		''' fallback for disabled controls.
		''' </summary>
		Private myInitAuthenticationType As String
		Private myInitUserName As String
		Private myInitIsPasswordEnable As Boolean
		Private myInitPassword As String
		Private myInitDomainName As String
#End Region
#End Region
#End Region
#Region "append for BTS(Gui For DradeVio)T_0000253 Ldap Item Can not change Save in memory when Change anohter Model in Spread "
#Region "settextboxとgettextboxの初期化"
		' 初期化するパラメーターは上のように宣言する
		Private myAuthenticationTitle As String
		''' <summary>
		''' The caption fields are filled by InitControl, and GetText needs them.
		''' </summary>
		Private myUserNameTitle As String
		Private myDomainNameTitle As String
		''' <summary>
		''' Supplies the no-setting and password enabled or disabled messages; it is set in
		''' InitControl and read by GetText.
		''' </summary>
		Private myParameterInfo As CParameterInfo

		''' <summary>業務スペシャル用</summary>
		Private myDispSpread As Common.CConst.DoDispValueOnSpread

#Region "BTS(Gui For DradeVio)T_0000337 Device Setting of Management and Ldap changed was keeped in ListInfo "

		''' <summary>
		''' These hold the values loaded by SetData, then the last non-empty text typed into each
		''' box. SetTextBoxValue puts them back when the method changes.
		''' </summary>
		Private myReUserName As String
		Private myRePassword As String
		Private myReDomainName As String
		Private myAuth As String
#End Region


#End Region

#End Region
	End Class
End Namespace
