' Modal dialog for editing the name and domain of one NTLM authentication server entry. The caller
' sets EditAuthenticationServerInfo before showing the form. Load copies that object into the text
' boxes. OK writes the text back into the same object, validates it against the device's server
' list, uppercases the domain and closes with DialogResult.OK. If validation fails, focus moves to
' the offending field, an error message is shown and the form stays open. Cancel and Alt+F4 close
' with DialogResult.Cancel, but values already written by a rejected OK stay in the object.
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Resources.STD
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant

Namespace GUI.Setting.Authentication.AuthServer

    Public Class FEditNTLMv1
        Inherits System.Windows.Forms.Form


#Region "メンバー変数"

        Private myParameterInfo As CParameterInfo
        ''' <summary>
        ''' Supplies the list of authentication servers that btnOK_Click validates the edited entry
        ''' against.
        ''' </summary>
        Private myDeviceInfo As CDevice

        ''' <summary>
        ''' The caller's object is edited in place. GUIToObject writes into it directly, so the
        ''' caller sees every change made by an OK press, including a rejected one.
        ''' </summary>
        Private myEditAuthenticationServerInfo As Device.UserAuth.Parameter.CAuthenticationServerInfo
        Private myOriginalAuthenticationServerInfo As Device.UserAuth.Parameter.CAuthenticationServerInfo
        Private myMessageBox As CMessageBox

#End Region

#Region "コンストラクタ"

        ''' <summary>
        ''' InitializeComponent has to run before myInit, because myInit and InitControl use the
        ''' designer-created buttons, labels and text boxes.
        ''' </summary>
        Public Sub New(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As CDevice)
            MyBase.New()

            'この呼び出しは、Windows フォーム デザイナで必要です。
            InitializeComponent()
            'InitializeComponentを呼び出した後で初期化を追加します。
            myInit(_ParameterInfo, _DeviceInfo)

        End Sub

#End Region

#Region "受渡しパラメータ"

        ''' <summary>
        ''' Has to be assigned before the form loads, because the Load handler dereferences it in
        ''' ObjectToGUI.
        ''' </summary>
        Property EditAuthenticationServerInfo() As Device.UserAuth.Parameter.CAuthenticationServerInfo
            Get
                Return Me.myEditAuthenticationServerInfo
            End Get
            Set(ByVal Value As Device.UserAuth.Parameter.CAuthenticationServerInfo)
                Me.myEditAuthenticationServerInfo = Value
            End Set
        End Property

        WriteOnly Property OriginalAuthenticationServerInfo() As Device.UserAuth.Parameter.CAuthenticationServerInfo
            Set(ByVal Value As Device.UserAuth.Parameter.CAuthenticationServerInfo)
                Me.myOriginalAuthenticationServerInfo = Value
            End Set
        End Property

#End Region

#Region "機能共通"

#Region "初期処理"
        '''<summary>
        '''初期処理を行います。
        '''</summary>
        '''<param name="_ParameterInfo">プラグイン起動時に渡されるパラメータ</param>
        '''<remarks></remarks>
        Private Sub myInit(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As CDevice)
            '------------------------------------------------------------
            '受渡しパラメータ保存
            myParameterInfo = _ParameterInfo
            myDeviceInfo = _DeviceInfo


            '------------------------------------------------------------
            ' MessageBox
            myMessageBox = New CMessageBox(myParameterInfo.MessageBoxTitle)

            '------------------------------------------------------------
            '画面セットアップ
            ' フォームの表示位置、タイトル、アイコン、ボタンを設定する
            CFormUtility.SetFormStyle( _
                        Me, _
                        CFormUtility.FormSizeType.Size_480_360, _
                        btnOK, _
                        btnCancel, _
                        Nothing, _
                        ttlToolTip, _
                        hlpHelp, _
                        myParameterInfo.HelpFolderPath, _
                        True, False, True)

            '------------------------------------------------------------
            '画面項目に値をセットする
            Me.InitControl()

        End Sub

#Region "テキストボックス"
        ''' <summary>
        ''' Binds each text box to its validation definition, its accessibility label, the shared
        ''' required-marker label and the tooltip. The domain box uses the Necessary control type,
        ''' while the server name box uses Input.
        ''' </summary>
        Private Sub InitControl()
            Me.txtServerName.InitControl( _
               Validater.DefAuth_AuthSettingServerInfo.ServerName, _
               UserComponent.PsaInputText.ControlType.Input, _
               Me.lblServerName_Acs, _
               Me.lblNecessary, _
               Me.ttlToolTip)

            Me.txtDomain.InitControl( _
               Validater.DefAuth_AuthSettingServerInfo.NtlmInfo.NtlmDomain, _
               UserComponent.PsaInputText.ControlType.Necessary, _
               Me.lblDomain_Acs, _
               Me.lblNecessary, _
               Me.ttlToolTip)
        End Sub

#End Region


#End Region
#End Region


#Region "バックアップ・パラメータオブジェクト ⇔ GUI 間の変換を行う"
        ''' <summary>
        ''' The number label shows Index padded to two digits: 3 becomes "03", 12 stays "12", and a
        ''' three-digit value is left unchanged.
        ''' </summary>
        Private Sub ObjectToGUI()
            With Me.myEditAuthenticationServerInfo
                '番号
                Me.lblNumber.Text = CStr(.Index).PadLeft(2, "0"c)

                'サーバー名
                Me.txtServerName.Text = .ServerName

                With .NtlmInfo
                    'ドメイン名
                    Me.txtDomain.Text = .NtlmDomain
                End With
            End With
        End Sub

        ''' <summary>
        ''' Copies the text box values into the given object with no trimming or case change;
        ''' uppercasing of the domain happens later in btnOK_Click.
        ''' </summary>
        Private Sub GUIToObject(ByVal objAuthenticationServerInfo As Device.UserAuth.Parameter.CAuthenticationServerInfo)
            With objAuthenticationServerInfo
                'サーバー名
                .ServerName = Me.txtServerName.Text
                With .NtlmInfo
                    'ドメイン名
                    .NtlmDomain = Me.txtDomain.Text
                End With
            End With
        End Sub
#End Region

#Region "画面制御"

#Region "ロード"
        '''<summary>
        '''このフォームが最初に表示される前に発生します。
        '''</summary>
        '''<param name="sender">イベントの発生源</param>
        '''<param name="e">イベントデータ</param>
        '''<remarks></remarks>
        Private Sub FSingleEdit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

            'バックアップ・パラメータオブジェクトの内容をコントロールセットする
            Me.ObjectToGUI()
        End Sub
#End Region

#Region "OK"
        Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
            ' Receives the error resource key from the validator, which SetFocusErrorControl then
            ' passes to the message box.
            Dim strErrorResource As String = ""
            '------------------------------------------------------------
            'ユーザーが設定した値を設定値オブジェクトにセットする
            Me.GUIToObject(myEditAuthenticationServerInfo)

            '------------------------------------------------------------
            'チェック処理
            If CAuthServerSetting.Validator(myEditAuthenticationServerInfo, _
                        CInt(myEditAuthenticationServerInfo.Index) - 1, _
                        Me.myDeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList, _
                        strErrorResource) = False Then

                '例外処理：エラーが検出された場合

                '入力欄にフォーカスを移動
                Me.SetFocusErrorControl(strErrorResource)

                ' Leaving without setting DialogResult keeps the modal form open so the user can
                ' correct the input.
                Exit Sub
            End If

            ' Uppercasing happens only after validation passes, so the validator sees the domain
            ' as typed; "corp" is stored as "CORP".
            With myEditAuthenticationServerInfo.NtlmInfo
                .NtlmDomain = .NtlmDomain.ToUpper
            End With
            '------------------------------------------------------------
            'フォームを閉じる
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        End Sub
#End Region

#Region "キャンセルボタンが押された場合の処理"
        ''' <summary>
        ''' Setting DialogResult on a modal form closes it and returns Cancel to the caller.
        ''' </summary>
        Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        End Sub
#End Region

#Region "フォーム上でキーが押された時の処理"
        ''' <summary>
        ''' This handler and FEditNTLMv1_KeyDown both handle MyBase.KeyDown, so each Alt+F4 press
        ''' runs both of them.
        ''' </summary>
        Private Sub FSingleEdit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
            If e.Alt AndAlso _
                    e.KeyCode = Keys.F4 Then
                btnCancel.PerformClick()
            End If
        End Sub
#End Region

#Region "エラーが検出された時、フォーカスを設定する"
        ''' <summary>
        ''' The branch is chosen from Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO,
        ''' which is state shared with the validator rather than the parameter. The parameter is
        ''' used only as the message resource.
        ''' </summary>
        Private Sub SetFocusErrorControl(ByVal strErrorResource As String)
            Select Case Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO
                Case Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.ServerName
                    '----------------------------------------------------------
                    'サーバー名
                    Me.txtServerName.Focus()

                Case Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.NtlmInfo_NtlmDomain
                    '----------------------------------------------------------
                    'ドメイン名
                    Me.txtDomain.Focus()

                ' Server type and Active Directory domain have no control on this form, so focus
                ' falls back to the OK button, the same as the Else case.
                Case Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.ServerType, Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.ActiveDirectoryInfo_ActiveDirectoryDomain
                    Me.btnOK.Focus()

                Case Else
                    Me.btnOK.Focus()

            End Select

            'エラーメッセージ表示
            myMessageBox.ShowErrorMsgBackDetail(strErrorResource, Validater.ErrorFormatPatternValue)
        End Sub
#End Region

#Region "ラベルがクリックされた時の処理"
        Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
            ' Opens help through the hlpHelp component, which myInit set up with the help folder
            ' path from the plugin parameters.
            CFormUtility.DoShowHelp(Me, Me.hlpHelp)
        End Sub
#End Region
#Region "FEditNTLMv1_KeyDown"
        ''' <summary>
        ''' Carries the same Alt+F4 logic as FSingleEdit_KeyDown: it routes the key through
        ''' btnCancel so that closing behaves like a Cancel press.
        ''' </summary>
        Private Sub FEditNTLMv1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
            If e.Alt AndAlso _
                    e.KeyCode = Keys.F4 Then
                btnCancel.PerformClick()
            End If
        End Sub
#End Region
#End Region
    End Class
End Namespace
