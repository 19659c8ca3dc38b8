' Provides an encryption setting made of a check box, a combo box choosing between UserSslTsl and
' StartTls, and a port text box that is usable only when the box is checked and UserSslTsl is
' selected. InitControl must run first: it fills the combo, stores the messages and mode flags,
' and attaches the combo handler. SetData then loads values and keeps them as the initial state.
' GetData and GetValue read the live controls while they are enabled and otherwise fall back to
' that initial state. GetText builds the download text, and each user edit raises DataChanged.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common

Namespace GUI.MdiChild.AdminSetting.UserControl
Public Class UCtlAdminStartTLS
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Raised by the check box, combo value and port text handlers so the host can react to any
    ''' edit.
    ''' </summary>
    Public Event DataChanged(ByVal sender As Object, ByVal e As EventArgs)
#Region "変数"
    Private myParameterInfo As CParameterInfo                                       'パラメータ情報
    Private myCheckedMessage As String                                              'チェック時文言
    Private myUnCheckedMessage As String                                            'アンチェック時文言
    Private myItemName As String                                                    'ポート番号名
    ''' <summary>
    ''' When GetDoControlEnable returns False for this value, SetControlEnabled and
    ''' SetTextControlEnabled change nothing, so child controls keep whatever enabled state they
    ''' have.
    ''' </summary>
    Private myDoEnableControl As CConst.DoControlEnable                             '存在確認をする/しない
    Private myDispSpread As CConst.DoDispValueOnSpread                              'SpreadにValue= で表示を行う/行わない
    ''' <summary>
    ''' Stored by SetData; GetData and GetValue return this and the next two fields in place of live
    ''' values when the control or a sub-control is disabled.
    ''' </summary>
    Private myInitCheck As Boolean                                                  '初期チェック状態
    Private myInitValue As String                                                   '初期コンボボックス値
    Private myInitPortValue As String                                               '初期ポート番号(テキストボックス値)
    Private myEncrypName As String                                                  '暗号化文字列
    ''' <summary>
    ''' Compared with cmbData.SelectedValue; only this value makes the port text box usable.
    ''' </summary>
    Private Const ENC_USERSSLTSL = "UserSslTsl"                                     '暗号化有り値
    Private Const ENC_STARTTLS = "StartTls"                                         '暗号化無し値

#End Region


    ''' <summary>
    ''' チェックテキスト
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks></remarks>
    Public Property CheckText() As String
        Get
            Return chkData_Acs.Text
        End Get
        Set(ByVal Value As String)
            chkData_Acs.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' ラベルテキスト
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks></remarks>
    Public Property LabelText() As String
        Get
            Return lblTitleName_Acs.Text
        End Get
        Set(ByVal Value As String)
            lblTitleName_Acs.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' ラベルテキスト
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks></remarks>
    Public Property LabelPortText() As String
        Get
            Return lblPortTitleName_Acs.Text
        End Get
        Set(ByVal Value As String)
            lblPortTitleName_Acs.Text = Value
        End Set
    End Property


    ''' <summary>
    ''' 説明テキスト
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks></remarks>
    Public Property HelpText() As String
        Get
            Return lblDetail.Text
        End Get
        Set(ByVal Value As String)
            lblDetail.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' パスワード時表示文字列の設定を行う
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>Char</returns>
    ''' <remarks></remarks>
    Public Property PasswordChar() As Char
        Get
            Return txtItem.PasswordChar
        End Get
        Set(ByVal value As Char)
            txtItem.PasswordChar = value
        End Set
    End Property

    ''' <summary>
    ''' データのセット
    ''' </summary>
    ''' <param name="_Checked"></param>
    ''' <param name="_Value"></param>
    ''' <param name="_PortValue"></param>
    ''' <remarks></remarks>
    Public Sub SetData(ByVal _Checked As Boolean, ByVal _Value As String, ByVal _PortValue As String)
        ' Changing Checked can fire CheckedChanged, which enables controls and raises DataChanged
        ' before the initial values below are stored.
        chkData_Acs.Checked = _Checked
        If chkData_Acs.Checked = True Then
            ' The combo follows _Value only when checked; when unchecked it shows the first item,
            ' yet myInitValue still keeps _Value, so disabled reads return the passed value, not
            ' the shown item.
            cmbData.SelectedValue = _Value
        Else
            ' The combo must already hold at least one item, or WinForms throws on index 0.
            cmbData.SelectedIndex = 0
        End If
        txtItem.Text = _PortValue
        '初期表示状態保持
        myInitPortValue = _PortValue
        myInitCheck = _Checked
        myInitValue = _Value
        ' Runs after the combo is set so the port box state matches the selected value.
        SetControlEnabled(_Checked)

    End Sub

    ''' <summary>
    ''' データの取得
    ''' </summary>
    ''' <param name="_Checked"></param>
    ''' <param name="_Value"></param>
    ''' <param name="_PortValue"></param>
    ''' <remarks></remarks>
    Public Sub GetData(ByRef _Checked As Boolean, ByRef _Value As String, ByRef _PortValue As String)
        'Enable
        If Me.Enabled Then
            ' Example: enabled, checked, UserSslTsl selected and port box enabled, so the typed
            ' port is returned; with StartTls the port box is disabled and the stored initial port
            ' comes back.
            _Checked = chkData_Acs.Checked

            'コンボボックスの有効状態(暗号化選択欄)
            If cmbData.Enabled Then
                _Value = cmbData.SelectedValue
                'ポート番号が設定されている場合
                If txtItem.Enabled Then
                    'ポート番号入力値格納
                    _PortValue = txtItem.Text
                Else
                    _PortValue = Me.myInitPortValue
                End If
            Else
                ' A disabled combo means its value is not user-editable, so both value and port
                ' come from the stored initial state.
                _Value = Me.myInitValue
                _PortValue = Me.myInitPortValue
            End If

        Else
            ' A read-only control (see InitControl) never reports edits; all three outputs are the
            ' SetData values.
            _Checked = myInitCheck
            _Value = myInitValue
            _PortValue = Me.myInitPortValue
        End If


    End Sub


    ''' <summary> 
    ''' Excel/CSVダウンロードに表示する表記取得。(表示制御込み)
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetText() As String
        ' Text is built when the control is editable or the display flag allows values on the
        ' spread; otherwise the parameter info supplies the no-setting message.
        If Me.Enabled OrElse (CConst.GetDoDispValueOnSpread(myDispSpread)) Then
            Dim strBuf As String
            Dim blnComboOn As Boolean = cmbData.Enabled
            Dim blnPortOn As Boolean = txtItem.Enabled
            If Not Me.Enabled Then
                ' Child controls read as disabled under a disabled parent, so use the intended states.
                blnComboOn = chkData_Acs.Checked OrElse Not CConst.GetDoControlEnable(myDoEnableControl)
                ' Example: disabled control, checked, StartTls, enable control active: combo
                ' counts as on and port as off. With enable control inactive both count as on
                ' regardless of the check box.
                blnPortOn = Not CConst.GetDoControlEnable(myDoEnableControl) OrElse (chkData_Acs.Checked AndAlso CStr(cmbData.SelectedValue) = ENC_USERSSLTSL)
            End If
            '暗号化設定をする場合
            If blnComboOn Then
                If chkData_Acs.Checked Then
                    strBuf = myCheckedMessage
                Else
                    strBuf = myUnCheckedMessage
                End If
                ' The separator is appended whatever follows. Example: checked message "A", name
                ' "Mode", combo text "X", item name "Port", port "465" gives "A, Mode=X,
                ' Port=465".
                strBuf += ", "

                If myEncrypName <> "" Then
                    ' Uses the combo's display text, while GetValue uses SelectedValue.
                    strBuf += myEncrypName & "=" & cmbData.Text
                End If

                'ポート設定ラベルが指定されていた場合
                If myItemName <> "" AndAlso blnPortOn Then
                    strBuf += ", " & myItemName & "=" & txtItem.Text
                End If

                Return strBuf
            Else
                ' Reached when the combo counts as off, i.e. unchecked with enable control active;
                ' only the unchecked message is shown.
                Return myUnCheckedMessage
            End If
        Else
            Return myParameterInfo.GetNoSettingMessage()
        End If
    End Function

    ''' <summary>
    ''' 表示文字列作成
    ''' </summary>
    ''' <param name="_Value"></param>
    ''' <param name="_PortValue"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function CreateValueList(ByVal _Checked As Boolean, ByVal _Value As String, Optional _PortValue As String = "") As String
        ' Booleans concatenated with & become "True" or "False". Examples: (True, "UserSslTsl",
        ' "465") gives "True,UserSslTsl,465"; (True, "StartTls") gives "True,StartTls"; (False,
        ' ...) gives "False". With enable control inactive the port is never included.
        If CConst.GetDoControlEnable(myDoEnableControl) Then
            If _Checked Then
                If _Value = ENC_USERSSLTSL Then
                    Return _Checked & "," & _Value & "," & _PortValue
                Else
                    Return _Checked & "," & _Value
                End If
            Else
                Return _Checked
            End If
        Else
            Return _Checked & "," & _Value
        End If

    End Function


    ''' <summary>
    ''' 値取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetValue() As String
        'Enable
        If Me.Enabled Then
            If txtItem.Enabled Then
                ' The port is passed only when its box is enabled; otherwise the optional default
                ' of an empty string is used.
                Return CreateValueList(chkData_Acs.Checked, cmbData.SelectedValue, txtItem.Text)
            Else
                Return CreateValueList(chkData_Acs.Checked, cmbData.SelectedValue)
            End If
        Else
            '保持している初期値を設定
            Return CreateValueList(myInitCheck, myInitValue, Me.myInitPortValue)
        End If
    End Function

    ''' <summary>
    ''' データの変更イベント処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub chkData_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkData_Acs.CheckedChanged
        '項目の無効化・有効化設定
        SetControlEnabled(chkData_Acs.Checked)
        ' Enabling runs before the event so listeners see the updated control states.
        RaiseEvent DataChanged(Me, e)
    End Sub

    ''' <summary>
    ''' 値が変更された時に発生
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbData_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        'テキストボックスの有効状態設定
        SetTextControlEnabled(chkData_Acs.Checked, cmbData.SelectedValue)
        ' The handler is attached at the end of InitControl, so combo changes made while filling
        ' its items do not reach this point.
        RaiseEvent DataChanged(Me, e)
    End Sub


    ''' <summary>
    ''' テキストが変更された場合発生
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtItem_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItem.TextChanged
        ' Fires on every text change, including the assignment in SetData.
        RaiseEvent DataChanged(Me, e)
    End Sub

    ''' <summary>
    ''' 項目全体の有効無効設定を行う
    ''' </summary>
    ''' <param name="blnEnabled"></param>
    ''' <remarks></remarks>
    Private Sub SetControlEnabled(ByVal blnEnabled As Boolean)
        ' The label and combo follow the check box; the port box also depends on the current combo
        ' value.
        If CConst.GetDoControlEnable(myDoEnableControl) Then
            lblTitleName_Acs.Enabled = blnEnabled
            cmbData.Enabled = blnEnabled
            SetTextControlEnabled(blnEnabled, cmbData.SelectedValue)
        End If

    End Sub

    ''' <summary>
    ''' ポート設定の項目有効無効設定を行う
    ''' </summary>
    ''' <param name="blnEnable"> 全体有効無効情報 Enable /Disable</param>
    ''' <param name="strValue">有効(UserSslTsl)/無効(StartTls)</param>
    ''' <remarks></remarks>
    Private Sub SetTextControlEnabled(ByVal blnEnable As Boolean, ByVal strValue As String)
        If CConst.GetDoControlEnable(myDoEnableControl) Then
            ' Both conditions are needed: unchecked or StartTls disables the port label and box.
            If blnEnable AndAlso strValue = ENC_USERSSLTSL Then
                lblPortTitleName_Acs.Enabled = True
                txtItem.Enabled = True
            Else
                lblPortTitleName_Acs.Enabled = False
                txtItem.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' 初期化
    ''' </summary> 
    ''' <param name="objDefineItem"></param>
    ''' <param name="objTextBoxType"></param>
    ''' <param name="aryComboList"></param>
    ''' <param name="objToolTip"></param>
    ''' <param name="objParameterInfo"></param>
    ''' <remarks></remarks>
    Public Sub InitControl( _
                ByVal objDefineItem As Define.Objects.Defines.Parameter.CDefineItem, _
                ByVal objTextBoxType As GUI.UserComponent.PsaInputText.ControlType, _
                 ByVal aryComboList As ArrayList, _
                 ByRef objToolTip As ToolTip, _
                ByVal objParameterInfo As CParameterInfo, _
                ByVal strChecked As String, _
                ByVal strUnChecked As String, _
                ByVal strEncName As String, _
                ByVal strItemName As String, _
                ByVal enmDoEnableControl As CConst.DoControlEnable, _
                ByVal enmReadOnly As CConst.IsReadOnly, _
                Optional ByVal enmDispSpread As CConst.DoDispValueOnSpread = CConst.DoDispValueOnSpread.Yes)


        'コンボボックスの初期化
        Library.CFormUtility.SetComboBoxItem(cmbData, aryComboList)

        'パラメータ情報取得
        myParameterInfo = objParameterInfo

        'チェック時文言設定
        myCheckedMessage = strChecked

        'アンチェック時文言設定
        myUnCheckedMessage = strUnChecked

        ' The next two stored values feed GetText; an empty string suppresses their "name=value"
        ' parts.
        myEncrypName = strEncName

        myItemName = strItemName

        ' Must be stored before SetData or any handler runs, since every enabling step checks it.
        myDoEnableControl = enmDoEnableControl

        ' Read-only disables the whole control, which switches GetData and GetValue to the stored
        ' initial values.
        Me.Enabled = Not CConst.GetReadOnly(enmReadOnly)

        'Spread表示時に"値=文言"で表示を行うかの設定
        myDispSpread = enmDispSpread

        '暗号化設定をする
        GUI.UserComponent.CCheckBox.InitControl(chkData_Acs, objToolTip)

        'Setting/Default/Min/Max の設定を行う
        GUI.UserComponent.CComboBox.InitControl(objDefineItem, cmbData, lblTitleName_Acs, objToolTip)

        ' The port text box uses the same define item as the combo, with its own port label and
        ' the shared tooltip.
        txtItem.InitControl(objDefineItem, objTextBoxType, lblPortTitleName_Acs, Nothing, objToolTip)


        'コンボボックスの選択変更イベント追加
        AddHandler cmbData.SelectedValueChanged, AddressOf cmbData_SelectedValueChanged

    End Sub
End Class
End Namespace
