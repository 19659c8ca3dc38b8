' Dialog for editing one LDAP authentication server entry of a device. The caller sets
' EditAuthenticationServerInfo before the form loads. On Load the object's values are copied into
' the controls. On OK the controls are copied back into the same object, which is then validated
' against the device's server list, and the form closes with OK only if validation passes. The
' authentication method combo decides whether the search attribute field is enabled and whether
' its label shows the required mark; a failed validation keeps the dialog open, focuses the
' offending control and shows the error.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define

Namespace GUI.Setting.Authentication.AuthServer
Public Class FEditLDAP
    Private myParameterInfo As CParameterInfo
    Private myDeviceInfo As CDevice
    ''' <summary>
    ''' Entry being edited. ObjectToGUI reads it and GUIToObject overwrites its properties in place,
    ''' so the caller sees the entered values through the same reference.
    ''' </summary>
    Private myEditAuthenticationServerInfo As CAuthenticationServerInfo
    Private myOriginalAuthenticationServerInfo As CAuthenticationServerInfo
    Private myMessageBox As CMessageBox

    ''' <summary>
    ''' Label texts for the search attribute field, with and without the "*" required mark. Both are
    ''' built once in myInit from the designer text of lblSearchAttribute_Acs.
    ''' </summary>
    Private mySearchAttributeTitleNeccesarry As String
    Private mySearchAttributeTitle As String
#Region "プロパティ"
    ''' <summary>
    ''' 設定情報プロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property EditAuthenticationServerInfo() As CAuthenticationServerInfo
        Get
            Return myEditAuthenticationServerInfo
        End Get
        Set(ByVal value As CAuthenticationServerInfo)
            myEditAuthenticationServerInfo = value
        End Set
    End Property

    ''' <summary>
    ''' オリジナル情報設定
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public WriteOnly Property OriginalAuthenticationServerInfo() As CAuthenticationServerInfo
        Set(ByVal value As CAuthenticationServerInfo)
            myOriginalAuthenticationServerInfo = value
        End Set
    End Property

#End Region

#Region "初期化"

    '***********************************************
    '* [関数名]　FEditLDAP
    '* [機能]　コンストラクタ
    '* [引数]　(IN)　_ParameterInfo As CParameterInfo   : パラメータクラス
    '*         (IN)　_DeviceInfo As CDevice             : デバイス情報
    '* [戻値]　無し
    '***********************************************
    Public Sub New(ByVal _ParameterInfo As CParameterInfo, _
                   ByVal _DeviceInfo As CDevice)
        InitializeComponent()
        ' Runs after InitializeComponent because it reads label text and configures controls that
        ' only exist once the designer code has built them.
        myInit(_ParameterInfo, _DeviceInfo)
    End Sub

    Private Sub myInit(ByVal _ParameterInfo As CParameterInfo, _
                       ByVal _DeviceInfo As CDevice)

        myParameterInfo = _ParameterInfo
        myDeviceInfo = _DeviceInfo
        ' Uses the parameter's title for the error boxes shown by SetFocusErrorControl.
        myMessageBox = New CMessageBox(myParameterInfo.MessageBoxTitle)

        'フォームスタイルセット()
        CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_600_440, btnOK, btnCancel, Nothing, ttlToolTip, hlpHelp, myParameterInfo.HelpFolderPath, True, False, True)

        ' Captured before any call to SetSearchAttributeEnable rewrites the label, so each suffix
        ' is appended to the designer text once. Building it later would stack suffixes such as
        ' "*:" onto an already changed label.
        mySearchAttributeTitleNeccesarry = lblSearchAttribute_Acs.Text + "*:"
        mySearchAttributeTitle = lblSearchAttribute_Acs.Text + ":"
        ' Runs in the constructor, before Load, so the combo already holds its items when
        ' ObjectToGUI sets SelectedValue.
        Call InitControl()
    End Sub

#End Region

#Region "フォームイベント"

    '***********************************************
    '* [関数名]　FSingleEdit_Load
    '* [機能]　表示の初期設定を行う。
    '* [引数]　(In) sender As System.Object
    '* 　　　　 e As System.EventArgs
    '* [戻値]　無し
    '***********************************************
    Private Sub FSingleEdit_Load(ByVal sender As System.Object, _
                                 ByVal e As System.EventArgs) _
                                 Handles MyBase.Load
        '初期値のセット
        Call ObjectToGUI()
    End Sub

    '***********************************************
    '* [関数名]　btnOK_Click
    '* [機能]　OKボタンが押されたときの処理。情報の妥当性チェックを行い入力された条件の代入を行いそうでなければ代入を行わない。
    '* [引数]　(In) sender As System.Object
    '* 　　　　 e As System.EventArgs
    '* [戻値]　無し
    '***********************************************
    Private Sub btnOK_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) _
                            Handles btnOK.Click
        ' Passed to the validator, and handed to SetFocusErrorControl as the message to show when
        ' validation fails.
        Dim strErrorResource As String = ""

        ' The controls are written into the edit object before validating, so the object holds the
        ' entered values even when validation fails and the dialog stays open.
        Call GUIToObject(myEditAuthenticationServerInfo)

        ' Index is a one-based string, so subtracting 1 gives the entry's position in the device's
        ' server list; for example, "3" becomes 2.
        If Utility.CAuthServerSetting.Validator(myEditAuthenticationServerInfo, _
                                       CInt(myEditAuthenticationServerInfo.Index) - 1, _
                                       myDeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList, _
                                       strErrorResource) = True Then
            ' Setting DialogResult on a modal form closes it and returns OK to the caller.
            DialogResult = System.Windows.Forms.DialogResult.OK
        Else
            SetFocusErrorControl(strErrorResource)
            ' DialogResult is left unset, so the form stays open for correction.
            Exit Sub
        End If
    End Sub

    '***********************************************
    '* [関数名]　btnCancel_Click
    '* [機能]　CANCELボタンが押されたときの処理。画面を閉じる
    '* [引数]　(In) sender As System.Object
    '* 　　　　 e As System.EventArgs
    '* [戻値]　無し
    '***********************************************
    Private Sub btnCancel_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) _
                                Handles btnCancel.Click
        ' Closes the dialog without calling GUIToObject, though an earlier failed OK may already
        ' have written the controls into the edit object.
        DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub

    '***********************************************
    '* [関数名]　FSingleEdit_KeyDown
    '* [機能]　Alt+F4キーが押されたときの処理。画面を閉じる
    '* [引数]　(In) sender As System.Object
    '* 　　　　 e As System.Windows.Forms.KeyEventArgs
    '* [戻値]　無し
    '***********************************************
    Private Sub FSingleEdit_KeyDown(ByVal sender As System.Object, _
                                    ByVal e As System.Windows.Forms.KeyEventArgs) _
                                    Handles MyBase.KeyDown
        ' Alt+F4 is routed through the Cancel button, so closing this way returns Cancel like the
        ' button does.
        If e.Alt = True AndAlso e.KeyCode = Keys.F4 Then
            btnCancel.PerformClick()
        End If
    End Sub

#End Region
#Region "コントロールイベント"


    '***********************************************
    '* [関数名]　cmbAuthMethod_Changed
    '* [機能]　cmbAuthMethodのSelectedIndexChangedイベント 
    '* [引数]　(In) sender As System.Object
    '* 　　　　 e As System.EventArgs
    '* [戻値]　無し
    '***********************************************
    Private Sub cmbAuthMethod_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub


#End Region

#Region "初期化・データ"
    ''' <summary>
    ''' Binds each field to its validation definition and input type; the authentication method
    ''' list comes from CAuthServerSetting.
    ''' </summary>
    Private Sub InitControl()
        ' Each input is bound to its entry in the validation definitions for an authentication
        ' server, with nested LDAP fields taken from LdapServerInfo.
        With Define.Validater.DefAuth_AuthSettingServerInfo
            Call txtServerName.InitControl(.ServerName, GUI.UserComponent.PsaInputText.ControlType.Normal, lblServerName_Acs, lblNecessary, ttlToolTip)
            With .LdapServerInfo
                Call txtHost.InitControl(.ServerAddress, GUI.UserComponent.PsaInputText.ControlType.HalfWidth, lblHost_Acs, lblNecessary, ttlToolTip)
                Call txtPortNumber.InitControl(.PortNo, GUI.UserComponent.PsaInputText.ControlType.Numeric, lblPortNumber_Acs, lblNecessary, ttlToolTip)
                Call txtSslPortNumber.InitControl(.SslPortNo, GUI.UserComponent.PsaInputText.ControlType.Numeric, lblSslPortNumber_Acs, lblNecessary, ttlToolTip)
                Call txtTimeOut.InitControl(.TimeOut, GUI.UserComponent.PsaInputText.ControlType.Numeric, lblTimeOut_Acs, lblNecessary, ttlToolTip)
                Call txtSearchBase.InitControl(.SearchBase, GUI.UserComponent.PsaInputText.ControlType.Normal, lblSearchBase_Acs, lblNecessary, ttlToolTip)
                ' Unlike the other fields, this one gets no label, because
                ' SetSearchAttributeEnable manages lblSearchAttribute_Acs.
                Call txtSearchAttribute.InitControl(.SearchAttribute, GUI.UserComponent.PsaInputText.ControlType.HalfWidth, Nothing, lblNecessary, ttlToolTip)
                Call GUI.UserComponent.CComboBox.InitControl(.AuthenticationMethod, cmbAuthMethod, lblAuthMethod_Acs, ttlToolTip)
            End With
        End With
        Call GUI.UserComponent.CCheckBox.InitControl(chkSslOn_Acs, ttlToolTip)
        ' Fills the method list before the handler is attached, so loading the items does not call
        ' SetSearchAttributeEnable.
        CFormUtility.SetComboBoxItem(cmbAuthMethod, CAuthServerSetting.GetLdapAuthenticationItemList())
        ' Attached with AddHandler rather than Handles, so the handler is only active once the
        ' combo is populated.
        AddHandler cmbAuthMethod.SelectedIndexChanged, AddressOf cmbAuthMethod_SelectedIndexChanged
    End Sub

    Private Sub ObjectToGUI()
        With myEditAuthenticationServerInfo
            ' Shows the index with at least two digits: "3" becomes "03", and "12" stays "12".
            lblNumber.Text = .Index.PadLeft(2, "0"c)
            txtServerName.Text = .ServerName
            With .LdapServerInfo
                txtHost.Text = .ServerAddress
                ' Case-insensitive match with "True", so "true" or "TRUE" also check the box. Any
                ' other value, including empty or Nothing, leaves it unchecked.
                chkSslOn_Acs.Checked = String.Equals(.SslOn, Boolean.TrueString, StringComparison.OrdinalIgnoreCase)
                txtPortNumber.Text = .PortNo
                txtSslPortNumber.Text = .SslPortNo
                ' Setting SelectedValue can raise SelectedIndexChanged, which already updates the
                ' search attribute state.
                cmbAuthMethod.SelectedValue = .AuthenticationMethod
                txtTimeOut.Text = .TimeOut
                txtSearchBase.Text = .SearchBase
                txtSearchAttribute.Text = .SearchAttribute
                ' Called directly as well, because the event does not fire if the selection does
                ' not change, and the field's state must still match the stored method.
                SetSearchAttributeEnable(.AuthenticationMethod)
            End With
        End With
    End Sub

    Private Sub GUIToObject(ByVal objAuthenticationServerInfo As CAuthenticationServerInfo)
        With objAuthenticationServerInfo
            .ServerName = txtServerName.Text
            With .LdapServerInfo
                .ServerAddress = txtHost.Text
                ' CStr on a Boolean yields "True" or "False", which ObjectToGUI reads back with
                ' its case-insensitive comparison.
                .SslOn = CStr(chkSslOn_Acs.Checked)
                .PortNo = txtPortNumber.Text
                .SslPortNo = txtSslPortNumber.Text
                .AuthenticationMethod = CStr(cmbAuthMethod.SelectedValue)
                .TimeOut = txtTimeOut.Text
                .SearchBase = txtSearchBase.Text
                ' Saved even when the field is disabled, so a disabled field keeps and stores
                ' whatever text it already had.
                .SearchAttribute = txtSearchAttribute.Text
            End With
        End With
    End Sub

    ''' <summary>The search attribute is needed only for SASL.</summary>
    Private Sub cmbAuthMethod_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Uses the combo's current value, so enabling follows each user selection after
        ' InitControl attached this handler.
        SetSearchAttributeEnable(CStr(cmbAuthMethod.SelectedValue))
    End Sub
#End Region

#Region "サブルーチン共通"
    ''' <summary>
    ''' 指定した条件での設定コントロールの有効・無効と値を行う
    ''' </summary>
    ''' <param name="strAuthMethod"></param>
    ''' <remarks></remarks>
    Private Sub SetSearchAttributeEnable(ByVal strAuthMethod As String)
        ' Only the value "Sasl" enables the field and shows the required mark. Every other value,
        ' including empty or Nothing, disables it and shows the plain title.
        Select Case strAuthMethod
            Case "Sasl"
                txtSearchAttribute.Enabled = True
                lblSearchAttribute_Acs.Text = mySearchAttributeTitleNeccesarry
            Case Else
                txtSearchAttribute.Enabled = False
                lblSearchAttribute_Acs.Text = mySearchAttributeTitle
        End Select
    End Sub

    ''' <summary>
    ''' 条件NGの設定コントロールに対するフォーカスと、エラーメッセージの表示
    ''' </summary>
    ''' <param name="strErrorResource"></param>
    Private Overloads Sub SetFocusErrorControl(ByVal strErrorResource As String)
        ' The control is chosen from the validator's error item in Define.Validater, not from
        ' strErrorResource. That item must therefore describe the same failure as the message
        ' being shown.
        Select Case Define.Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO
            Case Define.Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.ServerName
                txtServerName.Focus()
            Case Define.Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.LdapServerInfo_ServerAddress
                txtHost.Focus()
            Case Define.Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.LdapServerInfo_SslOn
                chkSslOn_Acs.Focus()
            Case Define.Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.LdapServerInfo_PortNo
                txtPortNumber.Focus()
            Case Define.Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.LdapServerInfo_SslPortNo
                txtSslPortNumber.Focus()
            Case Define.Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.LdapServerInfo_AuthenticationMethod
                cmbAuthMethod.Focus()
            Case Define.Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.LdapServerInfo_TimeOut
                txtTimeOut.Focus()
            Case Define.Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.LdapServerInfo_SearchBase
                txtSearchBase.Focus()
            Case Define.Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.LdapServerInfo_SearchAttribute
                txtSearchAttribute.Focus()
            Case Else
                ' An error item that matches no field puts focus on the OK button.
                btnOK.Focus()
        End Select

        ' Focus is set first, so once the error box is dismissed the user is already on the field
        ' to correct.
        myMessageBox.ShowErrorMsgBackDetail(strErrorResource, Define.Validater.ErrorFormatPatternValue)

    End Sub


#End Region



    '***********************************************
    '* [機能]　ヘルプリンク
    '* [備考]　
    '*
    '* @param   "sender As System.Object"
    '* @param   "e As System.Windows.Forms.LinkLabelLinkClickedEventArgs"
    '* @return  "なし"
    '* @version [version]　Nov 12, 2012
    '***********************************************
    Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
        '共通:ヘルプ表示
        Call CFormUtility.DoShowHelp(Me, hlpHelp)
    End Sub

    '***********************************************
    '* [機能]　Alt+F4キーが押されたときの処理を行う。
    '* [戻り値]　なし
    '* [引数]　KeyEventArgs
    '* [備考]　
    '*
    '* @param   "sender As System.Object"
    '* @param   "e As System.Windows.Forms.KeyEventArgs"
    '* @return  "なし"
    '* @version [version]　Nov 13, 2012
    '***********************************************
    Private Sub FEditLDAP_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Same Alt+F4 handling as FSingleEdit_KeyDown: the close goes through the Cancel button
        ' and the dialog returns Cancel.
        If e.Alt = True AndAlso e.KeyCode = Keys.F4 Then
            btnCancel.PerformClick()
        End If
    End Sub
End Class
End Namespace
