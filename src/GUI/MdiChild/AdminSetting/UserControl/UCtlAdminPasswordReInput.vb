' A settings control pairs a check box with three masked text boxes: the value box txtItem, an
' old-password box and a re-entry box. InitControl must run first, because it stores the messages
' and flags that the later methods read. SetData then loads the initial check state and value and
' keeps a copy of them. Ticking the box enables or disables the text boxes through
' SetControlEnabled. GetData, GetValue and GetText return live control values while the control is
' enabled and the stored copy when it is read-only. Every edit raises DataChanged.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.MdiChild.AdminSettings
Namespace GUI.MdiChild.AdminSetting.UserControl


    Partial Public Class UCtlAdminPasswordReInput
        ''' <summary>
        '''     変更があった時に発生するイベント
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Public Event DataChanged(ByVal sender As Object, ByVal e As EventArgs)

        ''' <summary>
        ''' Set by InitControl and read only in GetText, which uses it for the no-setting message
        ''' when the control is disabled and the display flag is off.
        ''' </summary>
        Private myParameterInfo As CParameterInfo

        ''' <summary>
        ''' Checked and unchecked messages head the GetText summary, and the unchecked message alone
        ''' is returned when the value box is not shown as active.
        ''' </summary>
        Private myCheckedMessage As String
        Private myUnCheckedMessage As String
        Private myItemName As String
        ''' <summary>
        ''' When this flag says to control, the check box drives the text boxes' enabled state and
        ''' an unchecked CreateValueList result drops the value.
        ''' </summary>
        Private myDoEnableControl As CConst.DoControlEnable
        Private myDispSpread As CConst.DoDispValueOnSpread

        ''' <summary>
        ''' Snapshot taken by SetData; GetData and GetValue return it while the control is
        ''' read-only, so a read-only item writes back what it was loaded with.
        ''' </summary>
        Private myInitCheck As Boolean
        Private myInitValue As String
        ''' <summary>
        ''' Holds the negation of SetData's _isInit: True lets the old-password box follow the check
        ''' box, False keeps it disabled.
        ''' </summary>
        Private myIsInitedPass As Boolean = False

#Region "Controlのプロパティ"

        ''' <summary>
        ''' CheckBoxのテキストプロパティ
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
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
        ''' テキストボックス入力項目の名称を表すラベルのテキストを制御する
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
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
        ''' Passes straight through to the old-password label, as LabelRePasswordText does for the
        ''' re-entry label.
        ''' </summary>
        Public Property LabelOldPasswordText() As String
            Get
                Return Me.lblOldPassword_Acs.Text
            End Get
            Set(ByVal value As String)
                Me.lblOldPassword_Acs.Text = value
            End Set
        End Property

        Public Property LabelRePasswordText() As String
            Get
                Return Me.lblRePassword_Acs.Text
            End Get
            Set(ByVal value As String)
                Me.lblRePassword_Acs.Text = value
            End Set
        End Property

        ''' <summary>
        ''' 説明テキストプロパティ
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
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
        ''' マスクテキストプロパティ
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property PasswordChar() As Char
            Get
                Return txtItem.PasswordChar
            End Get
            Set(ByVal Value As Char)
                ' All three boxes get the same mask, but the getter reads only txtItem, and
                ' GetText checks that one box for '*'.
                txtItem.PasswordChar = Value
                txtOldPassword.PasswordChar = Value
                txtRePassword.PasswordChar = Value

            End Set
        End Property

#End Region

#Region "メソッド"

        ''' <summary>
        '''     初期データを設定する
        ''' </summary>
        ''' <param name="_Checked">チェックボックスの初期チェック状態[nullable=false]</param>
        ''' <param name="_Value">テキストボックスの初期値[nullable=false]</param>
        ''' <remarks></remarks>
        Public Sub SetData(ByVal _Checked As Boolean, ByVal _Value As String, ByVal _isInit As Boolean)
            'チェックボックスの設定
            chkData_Acs.Checked = _Checked

            'テキストボックスの設定
            txtItem.Text = _Value

            ' Assigning the check box above can fire CheckedChanged while myIsInitedPass still
            ' holds its previous value. The SetControlEnabled call at the end reapplies the
            ' enabled states with the new flag.
            myInitCheck = _Checked
            myInitValue = _Value
            ' Example: SetData(True, "abc", True) gives False here, so with control enabled the
            ' old-password box stays disabled while the value and re-entry boxes are enabled.
            ' Passing False instead enables all three.
            myIsInitedPass = Not _isInit
            ' 画面に表示されているテキストボックスコントロールの有効無効の設定を行う
            SetControlEnabled(_Checked, myIsInitedPass)
        End Sub

        ''' <summary>
        '''     画面コントロール値を取得する（GET処理）
        ''' </summary>
        ''' <param name="_Checked">チェックボックスのチェック状態[nullable=false]</param>
        ''' <param name="_Value">テキストボックスの値[nullable=false]</param>
        ''' <remarks></remarks>
        Public Sub GetData(ByRef _Checked As Boolean, ByRef _Value As String, ByRef _RePass As String, ByRef _oldPass As String)
            'チェックボックスの取得値設定
            If Me.Enabled Then
                ' The enabled control returns live values, but any disabled box yields a fallback:
                ' the initial value for txtItem, "" for re-entry and Nothing for the old password.
                _Checked = chkData_Acs.Checked

                'テキストボックスの取得値設定
                If txtItem.Enabled Then
                    _Value = txtItem.Text
                Else
                    _Value = myInitValue
                End If

                If Me.txtRePassword.Enabled Then
                    _RePass = txtRePassword.Text
                Else
                    _RePass = ""
                End If

                If Me.txtOldPassword.Enabled Then
                    _oldPass = txtOldPassword.Text
                Else
                    _oldPass = Nothing
                End If
            Else
                ' In read-only mode _RePass and _oldPass are not assigned, so callers receive
                ' whatever they passed in.
                _Checked = myInitCheck
                _Value = myInitValue
            End If

        End Sub

        ''' <summary>
        '''     画面表示文字取得処理
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks>設定画面に表示されている内容をそのまま文字列にしたものを取得する</remarks>
        Public Function GetText() As String
            ' Or is not short-circuiting, so GetDoDispValueOnSpread is called even when the
            ' control is enabled. If neither condition holds, the no-setting message is returned.
            If Me.Enabled Or CConst.GetDoDispValueOnSpread(myDispSpread) Then
                ' The value is shown if its box is enabled. For a read-only control it is also
                ' shown when the check box does not control the box, or when the box is checked.
                ' Otherwise only the unchecked message is returned.
                If txtItem.Enabled OrElse (Not Me.Enabled AndAlso _
                        (Not CConst.GetDoControlEnable(myDoEnableControl) OrElse chkData_Acs.Checked)) Then
                    ' A '*' mask hides the actual text and returns the shared "Function_On"
                    ' resource string instead.
                    If txtItem.PasswordChar = "*"c Then
                        Return Library.CResource.GetResource("Function_On", "", "")
                    Else

                        'チェックボックスの状態が有効化されていればテキスト生成
                        Dim strText As String
                        If chkData_Acs.Checked Then
                            strText = myCheckedMessage
                        Else
                            strText = myUnCheckedMessage
                        End If

                        ' Example: with checked message "On", item name "Key" and text "x", the
                        ' result is "On, Key=x". With no item name it is "On, x".
                        strText = strText & ", "

                        ' VB string comparison treats Nothing as equal to "", so an unset item
                        ' name also skips the "name=" part.
                        If myItemName <> "" Then
                            strText = strText & myItemName & "="
                        End If

                        strText = strText & txtItem.Text

                        Return strText
                    End If
                Else
                    Return myUnCheckedMessage
                End If
            Else
                Return myParameterInfo.GetNoSettingMessage()
            End If
        End Function

        ''' <summary>
        '''     値リスト文字列を生成する
        ''' </summary>
        ''' <param name="_Checked">チェックボックスのチェック状態[nullable=false]</param>
        ''' <param name="_Value">テキストボックスの値[nullable=false]</param>
        ''' <returns></returns>
        ''' <remarks>x, y, z形式の文字列を生成する</remarks>
        Public Function CreateValueList(ByVal _Checked As Boolean, ByVal _Value As String) As String
            ' Concatenating a Boolean with & yields "True" or "False". For example, (True, "abc")
            ' gives "True,abc". When the check box controls the boxes, an unchecked state gives
            ' just "False". Without control, (False, "abc") gives "False,abc".
            If CConst.GetDoControlEnable(myDoEnableControl) Then
                '制御フラグが制御する場合
                If _Checked Then
                    Return _Checked & "," & _Value
                Else
                    Return CStr(_Checked)
                End If
            Else
                '制御フラグが制御しない場合
                Return _Checked & "," & _Value
            End If
        End Function


        ''' <summary>
        '''     印刷制御パラメータに設定すべき複数の 値を取得する
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks>iniファイルに書き込む情報を取得する</remarks>
        Public Function GetValue() As String
            ' A read-only control encodes the snapshot from SetData instead of whatever the boxes
            ' hold.
            If Me.Enabled Then
                Return CreateValueList(chkData_Acs.Checked, txtItem.Text)
            Else
                Return CreateValueList(myInitCheck, myInitValue)
            End If
        End Function

#End Region

        ''' <summary>
        '''     画面に表示されているテキストボックスコントロールの有効無効の設定を行う
        ''' </summary>
        ''' <param name="blnEnabled"></param>
        ''' <remarks></remarks>
        Private Sub SetControlEnabled(ByVal blnEnabled As Boolean, ByVal blnInited As Boolean)
            ' When the check box does not control the boxes, nothing is changed, so the boxes keep
            ' the enabled state they already had.
            If CConst.GetDoControlEnable(myDoEnableControl) Then
                lblTitleName_Acs.Enabled = blnEnabled
                txtItem.Enabled = blnEnabled

                ' The old-password pair follows the check box only when blnInited is True.
                ' Otherwise it is forced off, which is what the assignment of blnInited (False)
                ' does.
                If blnInited Then
                    lblOldPassword_Acs.Enabled = blnEnabled
                    txtOldPassword.Enabled = blnEnabled
                Else
                    lblOldPassword_Acs.Enabled = blnInited
                    txtOldPassword.Enabled = blnInited
                End If

                ' The re-entry pair always follows the check box under control, independent of
                ' blnInited.
                lblRePassword_Acs.Enabled = blnEnabled
                txtRePassword.Enabled = blnEnabled
            End If
        End Sub


        ''' <summary>
        ''' チェックボックスチェック状態変更時
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub chkData_Acs_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkData_Acs.CheckedChanged
            'テキストボックスの有効化
            SetControlEnabled(chkData_Acs.Checked, Me.myIsInitedPass)
            ' The event is raised after the enabled states change, so handlers calling GetData see
            ' the new states.
            RaiseEvent DataChanged(Me, e)
        End Sub

        ''' <summary>
        ''' Text edits in any of the three boxes raise DataChanged. This also happens when SetData
        ''' assigns a different value to txtItem.
        ''' </summary>
        Private Sub txtItem_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtItem.TextChanged
            RaiseEvent DataChanged(Me, e)
        End Sub

        ''' <summary>
        ''' OLDPASSが変化したときのイベント
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub txtOldPassword_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtOldPassword.TextChanged
            RaiseEvent DataChanged(Me, e)
        End Sub

        ''' <summary>
        ''' NEWPASSが変化したときのイベント
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub txtRePassword_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtRePassword.TextChanged
            RaiseEvent DataChanged(Me, e)
        End Sub

        ''' <summary>
        ''' 各コントロールの入力制限および、長さ制限を設定を行う。
        ''' </summary>
        ''' <param name="objDefineItem">定義情報</param>
        ''' <param name="objTextBoxType">ボックス種別</param>
        ''' <remarks></remarks>
        Public Sub InitControl(ByVal objDefineItem As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem, _
                               ByVal objTextBoxType As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText.ControlType, _
                               ByRef objToolTip As System.Windows.Forms.ToolTip, _
                               ByVal objParameterInfo As CParameterInfo, _
                               ByVal strChecked As String, _
                               ByVal strUnChecked As String, _
                               ByVal strItemName As String, _
                               ByVal enmDoEnableControl As CConst.DoControlEnable, _
                               ByVal enmReadOnly As CConst.IsReadOnly, _
                               ByVal enmDispSpread As CConst.DoDispValueOnSpread)
            myParameterInfo = objParameterInfo
            myCheckedMessage = strChecked
            myUnCheckedMessage = strUnChecked
            myItemName = strItemName
            myDoEnableControl = enmDoEnableControl
            ' A read-only setting disables the whole control. That switches GetData, GetValue and
            ' GetText to their snapshot branches.
            Me.Enabled = Not CConst.GetReadOnly(enmReadOnly)
            myDispSpread = enmDispSpread

            ' The check box and each text box receive the same tooltip object. Each text box is
            ' paired with its own label, and all share the define item and box type.
            UserComponent.CCheckBox.InitControl(chkData_Acs, objToolTip)
            txtItem.InitControl(objDefineItem, _
                                objTextBoxType, _
                                lblTitleName_Acs, _
                                Nothing, _
                                objToolTip)
            ' The old-password and re-entry boxes share txtItem's definition, so they get the same
            ' input and length limits.
            txtOldPassword.InitControl(objDefineItem, _
                                  objTextBoxType, _
                                  lblOldPassword_Acs, _
                                  Nothing, _
                                  objToolTip)
            txtRePassword.InitControl(objDefineItem, _
                                  objTextBoxType, _
                                  lblRePassword_Acs, _
                                  Nothing, _
                                  objToolTip)


        End Sub


    End Class
End Namespace
