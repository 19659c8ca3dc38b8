' Shows a dialog for choosing the IKE encryption and authentication algorithms of a CIkeInfo with
' two groups of radio buttons, and writes the choice back to that same object. The caller creates
' the form, assigns EditIkeInfo, then shows it. On Load the stored strings select the buttons, the
' authentication choices are limited to match the encryption choice, and only then are the
' encryption change handlers attached. OK copies the buttons back into the object and runs
' CAdmin.IkeValidator, and it closes the dialog only when validation passes.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

Namespace GUI.MdiChild.AdminSetting.Network.Ipsec
    Public Class FIkeSettingRdo

#Region " Private 変数 "
        ''' <summary>
        ''' Supplies the message box title and the help folder path; it is kept for the life of the
        ''' form.
        ''' </summary>
        Private myParameterInfo As CParameterInfo
        Private myMessageBox As CMessageBox
#End Region

#Region "Constracts　処理 "
        Public Sub New(ByVal _ParameterInfo As CParameterInfo)

            ' この呼び出しは、Windows フォーム デザイナで必要です。
            InitializeComponent()

            ' InitializeComponent() 呼び出しの後で初期化を追加します。
            myInit(_ParameterInfo)
        End Sub

        ''' <summary>
        ''' Runs after InitializeComponent because it styles and initialises designer-created
        ''' controls, which must already exist.
        ''' </summary>
        Private Sub myInit(ByVal _ParameterInfo As CParameterInfo)
            '初期項目の設定
            myParameterInfo = _ParameterInfo
            myMessageBox = New CMessageBox(myParameterInfo.MessageBoxTitle)

            'フォームのスタイル設定
            CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_480_360, Me.btnOK, Me.btnCancel, Nothing, Me.ToolTip1, Me.HelpProvider1, _ParameterInfo.HelpFolderPath, True, False, True)
            'コントロールの初期化
            InitControl()
        End Sub

        ''' <summary>
        ''' IKE情報リスト
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property EditIkeInfo() As CIkeInfo
            Get
                ' Must be set before the form loads, because Load reads this object at once; the
                ' dialog edits this instance in place rather than a copy.
                Return myEditIkeInfo
            End Get
            Set(ByVal Value As CIkeInfo)
                myEditIkeInfo = Value
            End Set
        End Property
        Private myEditIkeInfo As CIkeInfo
#End Region

#Region " Form1 イベント "
        Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
            'データの変換
            GUIToObject()
            '検証
            Dim _Message As String = ""
            ' The object already holds the new values here, so after a failed check the caller's
            ' instance keeps the edited values while the dialog stays open.
            If (Not CAdmin.IkeValidator(myEditIkeInfo, _Message)) Then
                SetFocusErrorControl(_Message)
                ' Returning without setting DialogResult keeps the modal dialog open so the user
                ' can correct the choice.
                Return
            End If
            'ダイアログを閉じる
            Me.DialogResult = DialogResult.OK
        End Sub

        ''' <summary>
        ''' 検証NGのコントロールにフォーカスを設定
        ''' </summary>
        ''' <param name="strErrorResource"></param>
        ''' <remarks></remarks>
        Private Sub SetFocusErrorControl(ByVal strErrorResource As String)
            ' Moves focus only for the encryption and authentication items; for any other value of
            ' Validater.ErrorItem_TCPIP_GENERAL_IPSEC the focus stays where it was, but the
            ' message is still shown.
            Select Case Validater.ErrorItem_TCPIP_GENERAL_IPSEC
                Case Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_Ike_IkeInfoList_IkeInfo_EncryptionAlgorithm
                    grpEncryptionAlgorithm.Focus()
                Case Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_Ike_IkeInfoList_IkeInfo_AuthenticationAlgorithm
                    grpAuthAlgorithm.Focus()
            End Select
            myMessageBox.ShowErrorMsgBackDetail(strErrorResource, Validater.ErrorFormatPatternValue)
        End Sub

        Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
            ' Setting DialogResult on a modal form closes it, and the caller's object is left
            ' unchanged because GUIToObject never runs.
            Me.DialogResult = DialogResult.Cancel
        End Sub

        Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
            Call CFormUtility.DoShowHelp(Me, Me.HelpProvider1)
        End Sub
#End Region

#Region " データ設定"
        ''' <summary>
        ''' データの設定
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub ObjectToGUI()
            ' The stored strings must be ones the selector functions know ("Off", "Des_Cbc",
            ' "3Des_Cbc" / "Off", "Md5", "Sha1"), otherwise there is no button to check.
            With myEditIkeInfo
                GUI_EncryptionAlgorithm = .EncryptionAlgorithm
                GUI_AuthAlgorithm = .AuthenticationAlgorithm
            End With
            '認証アルゴリズムの制限
            Call SetEnableAuthAlgorithm()
            ' Handlers are attached only after both groups are loaded, so setting the encryption
            ' button above cannot run the restriction while the stored authentication value is
            ' still being loaded.
            AddHandlerProcess()
        End Sub

        ''' <summary>
        ''' データの変換
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub GUIToObject()
            With myEditIkeInfo
                .EncryptionAlgorithm = GUI_EncryptionAlgorithm
                .AuthenticationAlgorithm = GUI_AuthAlgorithm
                ' IsEntry records whether either algorithm differs from the defaults of a new
                ' CIkeInfo, not whether the user touched the dialog.
                .IsEntry = isEditedData(myEditIkeInfo)
            End With
        End Sub

        ''' <summary>
        ''' Compares against a freshly built CIkeInfo, so for example a value equal to its default
        ''' on both fields gives False and any difference on either field gives True.
        ''' </summary>
        Private Function isEditedData(ByVal objInfo As CIkeInfo) As Boolean
            With New CIkeInfo
                If (Not .EncryptionAlgorithm.Equals(objInfo.EncryptionAlgorithm)) Then
                    Return True
                End If
                If (Not .AuthenticationAlgorithm.Equals(objInfo.AuthenticationAlgorithm)) Then
                    Return True
                End If
            End With
            Return False
        End Function
#End Region

#Region " ユーザーコントロール "
        Private Sub FSmtpAuthSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
            'データの設定
            ObjectToGUI()
        End Sub
        Private Sub FSmtpAuthSetting_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
            If e.Alt AndAlso e.KeyCode = Keys.F4 Then
                ' Routes Alt+F4 through the Cancel button so closing this way sets
                ' DialogResult.Cancel just like the button.
                btnCancel.PerformClick()
            End If
        End Sub
#End Region

#Region "データ検証"

#End Region

#Region " その他 "
        ''' <summary>
        ''' コントロールの初期化
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub InitControl()
            '暗号化アルゴリズム
            CRadioButton.InitControl(Me.rdoEncryptionAlgorithmOff_Acs, Me.ToolTip1)
            '暗号化アルゴリズム
            CRadioButton.InitControl(Me.rdoEncryptionAlgorithmDesCbc_Acs, Me.ToolTip1)
            '暗号化アルゴリズム
            CRadioButton.InitControl(Me.rdoEncryptionAlgorithm3DesCbc_Acs, Me.ToolTip1)


            '認証アルゴリズム
            CRadioButton.InitControl(Me.rdoAuthAlgorithmOff_Acs, Me.ToolTip1)
            '認証アルゴリズム
            CRadioButton.InitControl(Me.rdoAuthAlgorithmMd5_Acs, Me.ToolTip1)
            '認証アルゴリズム
            CRadioButton.InitControl(Me.rdoAuthAlgorithmSha1_Acs, Me.ToolTip1)

            'N必須表示
            Me.lblNecessary.Visible = False

        End Sub

        ''' <summary>
        ''' 暗号化アルゴリズム
        ''' </summary>
        ''' <remarks></remarks>
        Private Property GUI_EncryptionAlgorithm() As String
            Get
                ' The first checked button wins; when none is checked the getter returns an empty
                ' string.
                If Me.rdoEncryptionAlgorithmOff_Acs.Checked Then
                    Return "Off"
                End If
                If Me.rdoEncryptionAlgorithmDesCbc_Acs.Checked Then
                    Return "Des_Cbc"
                End If
                If Me.rdoEncryptionAlgorithm3DesCbc_Acs.Checked Then
                    Return "3Des_Cbc"
                End If
                Return ""
            End Get
            Set(ByVal value As String)
                ' Only "Off", "Des_Cbc" and "3Des_Cbc" map to a button; checking one radio button
                ' clears the others in its group.
                SelectedEncryptionAlgorithmControl(value).Checked = True
            End Set
        End Property

        ''' <summary>
        ''' 認証アルゴリズム
        ''' </summary>
        ''' <remarks></remarks>
        Private Property GUI_AuthAlgorithm() As String
            Get
                If Me.rdoAuthAlgorithmOff_Acs.Checked Then
                    Return "Off"
                End If
                If Me.rdoAuthAlgorithmMd5_Acs.Checked Then
                    Return "Md5"
                End If
                If Me.rdoAuthAlgorithmSha1_Acs.Checked Then
                    Return "Sha1"
                End If
                Return ""
            End Get
            Set(ByVal value As String)
                ' Only "Off", "Md5" and "Sha1" map to a button.
                SelectedAuthAlgorithmControl(value).Checked = True
            End Set
        End Property

        Private Function SelectedEncryptionAlgorithmControl(ByVal strValue As String) As RadioButton
            Select Case strValue
                Case "Off"
                    Return rdoEncryptionAlgorithmOff_Acs
                Case "Des_Cbc"
                    Return rdoEncryptionAlgorithmDesCbc_Acs
                Case "3Des_Cbc"
                    Return rdoEncryptionAlgorithm3DesCbc_Acs
                Case Else
                    'スルー
            End Select
            ' Any unknown string, including an empty one, gives Nothing, so callers must pass a
            ' value from the list above.
            Return Nothing
        End Function

        Private Function SelectedAuthAlgorithmControl(ByVal strValue As String) As RadioButton
            Select Case strValue
                Case "Off"
                    Return rdoAuthAlgorithmOff_Acs
                Case "Md5"
                    Return rdoAuthAlgorithmMd5_Acs
                Case "Sha1"
                    Return rdoAuthAlgorithmSha1_Acs
                Case Else
                    'スルー
            End Select
            Return Nothing
        End Function

        ''' <summary>
        ''' 認証アルゴリズムの制限
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub SetEnableAuthAlgorithm()
            Dim blnOFF As Boolean
            Dim blnMD5 As Boolean
            Dim blnSHA1 As Boolean
            ' If no encryption button is checked, no Case matches and all three flags stay False,
            ' which disables every authentication button.
            Select Case Me.GUI_EncryptionAlgorithm
                'OFFを選択されている場合
                Case "Off"
                    ' With encryption off, authentication may only be off.
                    blnOFF = True : blnMD5 = False : blnSHA1 = False
                    'DES_CBC/3DES_CBCを選択されている場合
                Case "Des_Cbc", "3Des_Cbc"
                    ' With DES or 3DES, authentication must be MD5 or SHA1, so Off is disabled.
                    blnOFF = False : blnMD5 = True : blnSHA1 = True
            End Select
            '
            Me.rdoAuthAlgorithmOff_Acs.Enabled = blnOFF
            Me.rdoAuthAlgorithmMd5_Acs.Enabled = blnMD5
            Me.rdoAuthAlgorithmSha1_Acs.Enabled = blnSHA1

            ' If the checked authentication button has just been disabled, the first enabled one
            ' in the order Off, Md5, Sha1 is checked instead; for example, switching encryption
            ' from Off to Des_Cbc with authentication Off leaves Md5 checked.
            If Not Me.SelectedAuthAlgorithmControl(Me.GUI_AuthAlgorithm).Enabled Then
                If blnOFF Then
                    Me.rdoAuthAlgorithmOff_Acs.Checked = True
                ElseIf blnMD5 Then
                    Me.rdoAuthAlgorithmMd5_Acs.Checked = True
                ElseIf blnSHA1 Then
                    Me.rdoAuthAlgorithmSha1_Acs.Checked = True
                End If
            End If
        End Sub

        ''' <summary>
        ''' ハンドラ追加処理
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub AddHandlerProcess()
            ' CheckedChanged fires both for the button being unchecked and for the one being
            ' checked, so the restriction can run more than once per switch; it recalculates from
            ' the current checks each time, so the last call sets the final state.
            AddHandler Me.rdoEncryptionAlgorithmOff_Acs.CheckedChanged, AddressOf rdoEncryptionAlgorithmOff_Acs_CheckedChanged
            AddHandler Me.rdoEncryptionAlgorithmDesCbc_Acs.CheckedChanged, AddressOf rdoEncryptionAlgorithmDesCbc_Acs_CheckedChanged
            AddHandler Me.rdoEncryptionAlgorithm3DesCbc_Acs.CheckedChanged, AddressOf rdoEncryptionAlgorithm3DesCbc_Acs_CheckedChanged
        End Sub

        Private Sub rdoEncryptionAlgorithmOff_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
            '認証アルゴリズムの制限
            Call SetEnableAuthAlgorithm()
        End Sub

        Private Sub rdoEncryptionAlgorithmDesCbc_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
            '認証アルゴリズムの制限
            Call SetEnableAuthAlgorithm()
        End Sub

        Private Sub rdoEncryptionAlgorithm3DesCbc_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
            '認証アルゴリズムの制限
            Call SetEnableAuthAlgorithm()
        End Sub
#End Region

#Region "メニューバー"


#End Region

#Region "ボタン "


#End Region

#Region "ツールバー "


#End Region

    End Class
End Namespace
