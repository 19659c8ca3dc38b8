' Provides a setting editor made of a check box, a title label, a detail label and a text input,
' where the check box can gate the input. InitControl stores the summary messages and flags, sets
' up the child controls and disables the whole control for read-only items. SetData writes the
' check state and text and keeps both as a snapshot. GetData and GetValue fall back to that
' snapshot whenever the control or the input is disabled. A "*" password mask makes GetText hide
' the entered text behind a fixed resource string.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library

Namespace GUI.MdiChild.AdminSetting.UserControl


    Public Class UCtlAdminCheckText

#Region " イベント "
        ''' <summary>
        ''' Raised on each check toggle and each text change; the text handler is declared with
        ''' Handles, so it is active from construction, before InitControl runs.
        ''' </summary>
        Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
#End Region

#Region " プロパティ "

        ''' <summary>
        ''' チェックボックスのテキスト
        ''' </summary>
        Public Property [CheckText]() As String
            Set(ByVal value As String)
                chkData_Acs.Text = value
            End Set
            Get
                Return chkData_Acs.Text
            End Get
        End Property

        ''' <summary>
        ''' ラベルのテキスト
        ''' </summary>
        Public Property [LabelText]() As String
            Set(ByVal value As String)
                lblTitleName_Acs.Text = value
            End Set
            Get
                Return lblTitleName_Acs.Text
            End Get
        End Property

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

        ''' <summary>
        ''' パスワード文字の設定
        ''' </summary>
        Public Property [PasswordChar]() As Char
            Set(ByVal value As Char)
                ' Besides masking the input, "*" switches GetText to a fixed resource text in
                ' place of the entered value.
                Me.txtItem.PasswordChar = value
            End Set
            Get
                Return Me.txtItem.PasswordChar
            End Get
        End Property


#End Region

#Region " Member "
        ' パラメータ情報
        Private myParameterInfo As CParameterInfo

        ' テキスト設定
        Private myCheckedMessage As String         ' チェックボックスのメッセージ（True）
        Private myUnCheckedMessage As String       ' チェックボックスのメッセージ（False）
        Private myItemName As String               ' テキストボックスの項目名（X=１、のX）

        ' Enableにする条件
        Private myDoEnableControl As CConst.DoControlEnable

        ' スプレッド表示の変更
        Private myDispSpread As CConst.DoDispValueOnSpread

        ' Update対象外の場合色々な値を保持する
        Private myInitCheck As Boolean
        ''' <summary>
        ''' Raw values from the last SetData call, used by GetData and GetValue while this control
        ''' or the text box is disabled.
        ''' </summary>
        Private myInitValue As String

#End Region

#Region " 公開メソッド "

        ''' <summary>
        ''' データ設定処理
        ''' </summary>
        ''' <param name="_Checked"></param>
        ''' <param name="_Value"></param>
        Public Sub SetData(ByVal _Checked As Boolean, ByVal _Value As String)

            'Daneger
            '_Valueが１、２のインデックスを指定されていることが前提なので
            'Index指定ではなく値指定とする）
            Me.chkData_Acs.Checked = _Checked
            ' Assigning the text raises TextChanged, so SetData itself raises DataChanged whenever
            ' the text differs.
            Me.txtItem.Text = _Value

            ' ソースからの書き換えがコントロールのEnable状態に影響されないように
            ' 受け取ったステータス(生値)を保持
            myInitCheck = _Checked
            myInitValue = _Value

            ' CheckedChanged fires only on a real change of state, so this call still applies the
            ' enable state when the box already had this value.
            SetControlEnabled(_Checked)
        End Sub

        ''' <summary>
        ''' データ取得処理
        ''' </summary>
        ''' <param name="_Checked"></param>
        ''' <param name="_Value"></param>
        Public Sub GetData(ByRef _Checked As Boolean, ByRef _Value As String)

            'Daneger
            '_Valueが１、２のインデックスを指定されていることが前提なので
            'Index指定ではなく値指定とする）

            ' 取得元が変わるため分岐
            If Me.Enabled Then

                ' 表示上の情報から値を取得する
                _Checked = Me.chkData_Acs.Checked
                ' After the box is cleared and the text box is disabled, the loaded value is
                ' returned; text typed before the box was cleared is dropped.
                If Me.txtItem.Enabled Then
                    _Value = Me.txtItem.Text
                Else
                    ' この項目のみを非Enable 状態にされている場合
                    ' → 機能のEnable状態に従属しない場合が多い
                    ' → 選択項目鵜が(0,1)なら０が下限なので、この分岐は必ず必要
                    ' (0,0) なら Disableにしても必ず0をいれておけばよいはず
                    _Value = myInitValue
                End If
            Else
                ' 元々の値
                _Checked = myInitCheck
                ' A read-only item lands here on every call, because InitControl disables the
                ' whole control for it.
                _Value = myInitValue
            End If
        End Sub

        ''' <summary>
        ''' テキスト取得処理
        ''' </summary>
        ''' <returns>表示用テキスト</returns>
        Public Function GetText() As String

            ' EnableまたはスプレッドでDisplayVlaueをする場合
            If Me.Enabled Or CConst.GetDoDispValueOnSpread(myDispSpread) Then
                ' チェックボックスがOFFの場合
                If Me.txtItem.Enabled OrElse (Not Me.Enabled AndAlso _
                        (Not CConst.GetDoControlEnable(myDoEnableControl) OrElse Me.chkData_Acs.Checked)) Then

                    ' 機器登録台帳設定のパスワード入力専用のため
                    ' IPアドレスの専用処理を取り込む
                    If Me.txtItem.PasswordChar = "*"c Then
                        ' The resource key, not the typed text, is returned, so a masked value
                        ' never reaches the summary, and the check messages and item name are
                        ' skipped.
                        Return CResource.GetResource("Function_On", "Manage ON", "Function ON")
                    End If

                    ' Example: checked message "ON", item name "Pass" and text "abc" give "ON,
                    ' Pass=abc"; an empty or Nothing item name gives "ON, abc".
                    Dim strResult As String
                    If Me.chkData_Acs.Checked Then
                        strResult = myCheckedMessage
                    Else
                        strResult = myUnCheckedMessage
                    End If

                    strResult += ", "
                    If myItemName <> "" Then
                        strResult += myItemName + "="
                    End If
                    strResult += Me.txtItem.Text

                    Return strResult
                Else
                    ' The text is left out when the text box is disabled inside an enabled
                    ' control, or when a disabled control has enable control on and the box
                    ' cleared.
                    Return myUnCheckedMessage
                End If
            Else
                ' 無効時
                Return myParameterInfo.GetNoSettingMessage()
            End If
        End Function

        ''' <summary>
        ''' 値の取得処理
        ''' </summary>
        ''' <returns>表示用テキスト</returns>
        Public Function CreateValueList(ByVal _Checked As Boolean, ByVal _Value As String) As String
            ' An empty value is still appended after the comma, so (True, "") gives "True,". With
            ' enable control on, a cleared box gives just "False". GetValue supplies either the
            ' live controls or the snapshot, depending on Me.Enabled.
            If CConst.GetDoControlEnable(myDoEnableControl) = False Then
                ' IPアドレス設定固有の処理
                ' このコンポーネントを使用する設定項目が他に出てきたらExtend化する必要あり
                Return CStr(_Checked) + "," + _Value
            Else
                ' ノーマル設定
                If _Checked Then
                    Return CStr(_Checked) + "," + _Value
                Else
                    Return CStr(_Checked)
                End If
            End If
        End Function

        ''' <summary>
        ''' 値の取得処理
        ''' </summary>
        ''' <returns>表示用テキスト</returns>
        Public Function GetValue() As String

            ' 取得元が変わるため分岐
            If Me.Enabled Then

                ' 表示上の情報から値を取得する
                Return CreateValueList(Me.chkData_Acs.Checked, Me.txtItem.Text)

            Else
                ' 元々の値
                Return CreateValueList(myInitCheck, myInitValue)
            End If

        End Function

        ''' <summary>
        ''' 初期化処理
        ''' </summary>
        ''' <param name="objDefineItem"></param>
        ''' <param name="objTextBoxType"></param>
        Public Sub InitControl( _
                    ByVal objDefineItem As CDefineItem, _
                    ByVal objTextBoxType As UserComponent.PsaInputText.ControlType, _
                    ByRef objToolTip As ToolTip, _
                    ByVal objParameterInfo As CParameterInfo, _
                    ByVal strChecked As String, ByVal strUnChecked As String, ByVal strItemName As String, _
                    ByVal enmDoEnableControl As CConst.DoControlEnable, _
                    ByVal enmReadOnly As CConst.IsReadOnly, _
                    ByVal enmDispSpread As CConst.DoDispValueOnSpread)

            ' パラメータ情報
            myParameterInfo = objParameterInfo

            ' テキスト
            myCheckedMessage = strChecked         ' Enable時のメッセージ
            myUnCheckedMessage = strUnChecked       ' Disable時のメッセージ
            myItemName = strItemName              ' 項目名

            ' IPアドレス設定固有の処理
            ' このコンポーネントを使用する設定項目が他に出てきたらExtend化する必要あり
            myDoEnableControl = enmDoEnableControl

            ' Read Onlyの場合の制御
            Me.Enabled = Not (CConst.GetReadOnly(enmReadOnly))

            ' スプレッド表示の制御
            myDispSpread = enmDispSpread

            ' The read-only setting above has already disabled the whole control, so for read-only
            ' items GetData and GetValue return only what SetData loaded.
            CCheckBox.InitControl(Me.chkData_Acs, objToolTip)
            Me.txtItem.InitControl(objDefineItem, objTextBoxType, Me.lblTitleName_Acs, Nothing, objToolTip)

        End Sub
#End Region

#Region " 内部処理 "

        ''' <summary>
        ''' コントロールのEnable処理
        ''' </summary>
        ''' <param name="blnEnabled"></param>
        Private Sub SetControlEnabled(ByVal blnEnabled As Boolean)

            ' 変更可能コントロールに対しては、
            ' 処理なし（そのままpenableを引き継ぐ）
            If CConst.GetDoControlEnable(myDoEnableControl) = True Then
                ' チェックボックスがOFFの場合
                Me.lblTitleName_Acs.Enabled = blnEnabled
                ' Only when GetDoControlEnable is true does the check state drive the label and
                ' text box; otherwise both keep whatever Enabled state they already have.
                Me.txtItem.Enabled = blnEnabled
            End If
            ' Show及び値の設定を行う場合、EnableをFalseにする処理は、
            ' 必要に応じて切り出すべき

        End Sub

        ''' <summary>
        ''' The enable state is applied before notifying, so DataChanged handlers see the label and
        ''' text box in their new state.
        ''' </summary>
        Private Sub chkData_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkData_Acs.CheckedChanged

            ' 初期表示を行う
            SetControlEnabled(Me.chkData_Acs.Checked)

            ' Changedイベント発行
            RaiseEvent DataChanged(Me, e)

        End Sub

        ''' <summary>
        ''' Raised whenever the text changes, so each edit to the text raises DataChanged.
        ''' </summary>
        Private Sub txtItem_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItem.TextChanged

            ' イベントの発行
            RaiseEvent DataChanged(Me, e)

        End Sub

#End Region

    End Class
End Namespace
