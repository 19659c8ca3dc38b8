' A form control that edits print limits as a group: three child limit controls (total, colour,
' black-and-white), an "edit" checkbox that enables them, and a "clear counter" checkbox. SetData
' fills each child with the current setting, counter, bounds and original values, then sets both
' checkboxes and calls SetEnabled. GetData reads the children back into the setting objects, but
' only when editing is checked; otherwise it switches all three limits off. CheckIndeterminate can
' then switch off any limit whose child checkbox is left indeterminate. Each public method has one
' overload for CTrackSetting and one for CAuthUserSetting, with the same steps.
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Authentication.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent

Namespace GUI.Setting.Authentication.UserControl
Public Class UCtlLimitSettingAll


    ''' <summary>
    ''' Reads and writes the text of lblCurrentMaxValue.
    ''' </summary>
    Public Property LabelLimitValue() As String
        Get
            Return Me.lblCurrentMaxValue.Text
        End Get
        Set(ByVal Value As String)
            Me.lblCurrentMaxValue.Text = Value
        End Set
    End Property
    ''' <summary>
    ''' Reads and writes the text of lblMaxValue, which InitControl extends with "*:" on each call.
    ''' </summary>
    Public Property LabelLimitSetting() As String
        Get
            Return Me.lblMaxValue.Text
        End Get
        Set(ByVal Value As String)
            Me.lblMaxValue.Text = Value
        End Set
    End Property
    ''' <summary>
    ''' Reads and writes the text of lblCounterValue.
    ''' </summary>
    Public Property LabelCounterValue() As String
        Get
            Return Me.lblCounterValue.Text
        End Get
        Set(ByVal Value As String)
            Me.lblCounterValue.Text = Value
        End Set
    End Property
    ''' <summary>
    ''' トータル設定コントロール
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property ControlTotalSetting() As UCtlLimitSetting
        Get
            Return Me.ctlTotal
        End Get
    End Property
    ''' <summary>
    ''' カラー設定コントロール
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property ControlColorSetting() As UCtlLimitSetting
        Get
            Return Me.ctlColor
        End Get
    End Property
    ''' <summary>
    ''' Bw設定コントロール
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property ControlBwSetting() As UCtlLimitSetting
        Get
            Return Me.ctlBw
        End Get
    End Property

    ''' <summary>
    ''' 画面表示
    ''' </summary>
    ''' <param name="objTrackSetting"></param>
    ''' <param name="objTrackCounter"></param>
    ''' <param name="blnClearCounter"></param>
    ''' <param name="objTrackSettingOriginal"></param>
    ''' <param name="objLimitSetting"></param>
    ''' <param name="objIsDisplaly"></param>
    ''' <param name="objColorManage"></param>
    ''' <remarks></remarks>
    Public Sub SetData(ByVal objTrackSetting As CTrackSetting, ByVal objTrackCounter As CTrackCounter _
                        , ByVal blnClearCounter As Boolean, ByVal objTrackSettingOriginal As CTrackSetting _
                        , ByVal objLimitSetting As CLimitSetting, ByVal objIsDisplaly As Boolean, ByVal objColorManage As CUserAndTrack)
        ' Each child gets seven values in the same order: edited on/off and limit, current
        ' counter, limit bounds, original on/off and limit, and the display flag. The total
        ' counter is read directly, while the colour and black-and-white counters are computed
        ' from objColorManage.
        Me.ctlTotal.SetData(objTrackSetting.TotalPrint.IsLimitOn _
                            , objTrackSetting.TotalPrint.Limit _
                            , objTrackCounter.TotalCounter _
                            , objLimitSetting.TotalLimit _
                            , objTrackSettingOriginal.TotalPrint.IsLimitOn _
                            , objTrackSettingOriginal.TotalPrint.Limit _
                            , objIsDisplaly)
        Me.ctlColor.SetData(objTrackSetting.ColorPrint.IsLimitOn _
                            , objTrackSetting.ColorPrint.Limit _
                            , objTrackCounter.ColorCounter(objColorManage) _
                            , objLimitSetting.ColorLimit _
                            , objTrackSettingOriginal.ColorPrint.IsLimitOn _
                            , objTrackSettingOriginal.ColorPrint.Limit _
                            , objIsDisplaly)
        Me.ctlBw.SetData(objTrackSetting.BwPrint.IsLimitOn _
                            , objTrackSetting.BwPrint.Limit _
                            , objTrackCounter.BwCounter(objColorManage) _
                            , objLimitSetting.BwLimit _
                            , objTrackSettingOriginal.BwPrint.IsLimitOn _
                            , objTrackSettingOriginal.BwPrint.Limit _
                            , objIsDisplaly)
        ''設定、限度値が入ったデフオルトの設定ユーザの中の設定クリアは不定になる場合がある
        '' checkState_INDETERMINATE
        If objLimitSetting.ClearCounterCheck.CheckState = CheckState.Indeterminate Then
            ' An indeterminate state in objLimitSetting wins over blnClearCounter, so several
            ' users with mixed clear flags show as mixed rather than as one value.
            Me.chkClearCounter_Acs.CheckState = CheckState.Indeterminate
            ''１つのユーサの設定クリアは不定ではない場合
        Else
            ' Without an indeterminate state, blnClearCounter maps directly: True gives Checked
            ' and False gives Unchecked.
            Me.chkClearCounter_Acs.CheckState = If(blnClearCounter, CheckState.Checked, CheckState.Unchecked)
        End If

        ' When objLimitSetting.Equals is true, editing is forced on and the checkbox is hidden, so
        ' the user cannot turn it off. Otherwise it starts unchecked and visible, and the children
        ' stay disabled until the user checks it.
        If objLimitSetting.Equals Then
            With Me.chkEdit_Acs
                .CheckState = CheckState.Checked
                .Visible = False
            End With
        Else
            With Me.chkEdit_Acs
                .CheckState = CheckState.Unchecked
                .Visible = True
            End With
        End If
        ' Setting CheckState raises CheckedChanged only when the value actually changes. This
        ' explicit call makes sure the children's Enabled state matches chkEdit_Acs even when no
        ' event fired.
        Me.SetEnabled()
    End Sub
    ''' <summary>
    ''' 画面表示
    ''' </summary>
    ''' <param name="objUserSetting">plugin子画面内部で使う部品としてのユーザー設定オブジェクト</param>
    ''' <param name="objUserCounter">plugin子画面内部で使う部品としてのユーザーカウンタオブジェクト</param>
    ''' <param name="blnClearCounter">カウンタクリアチェック</param>
    ''' <param name="objUserSettingOriginal">オリジい用ユーザー設定オブジェクト</param>
    ''' <param name="objLimitSetting">限度値設定オブジェクト</param>
    ''' <param name="objIsDisplaly">表示そうが活性化忘れ項</param>
    ''' <remarks></remarks>
    Public Sub SetData(ByVal objUserSetting As CAuthUserSetting, ByVal objUserCounter As CAuthCounter _
                        , ByVal blnClearCounter As Boolean, ByVal objUserSettingOriginal As CAuthUserSetting _
                        , ByVal objLimitSetting As CLimitSetting, ByVal objIsDisplaly As Boolean, ByVal objColorManage As CUserAndTrack)
        ' Same filling as the CTrackSetting overload, but taken from a user setting and a user
        ' counter.
        Me.ctlTotal.SetData(objUserSetting.TotalPrint.IsLimitOn _
                            , objUserSetting.TotalPrint.Limit _
                            , objUserCounter.TotalCounter _
                            , objLimitSetting.TotalLimit _
                            , objUserSettingOriginal.TotalPrint.IsLimitOn _
                            , objUserSettingOriginal.TotalPrint.Limit _
                            , objIsDisplaly _
                            )
        Me.ctlColor.SetData(objUserSetting.ColorPrint.IsLimitOn _
                            , objUserSetting.ColorPrint.Limit _
                            , objUserCounter.ColorCounter(objColorManage) _
                            , objLimitSetting.ColorLimit _
                            , objUserSettingOriginal.ColorPrint.IsLimitOn _
                            , objUserSettingOriginal.ColorPrint.Limit _
                            , objIsDisplaly _
                            )
        Me.ctlBw.SetData(objUserSetting.BwPrint.IsLimitOn _
                            , objUserSetting.BwPrint.Limit _
                            , objUserCounter.BwCounter(objColorManage) _
                            , objLimitSetting.BwLimit _
                            , objUserSettingOriginal.BwPrint.IsLimitOn _
                            , objUserSettingOriginal.BwPrint.Limit _
                            , objIsDisplaly _
                            )
        ''設定、限度値が入ったデフオルトの設定ユーザの中の設定クリアは不定になる場合がある
        '' checkState_INDETERMINATE
        If objLimitSetting.ClearCounterCheck.CheckState = CheckState.Indeterminate Then
            ' Mixed clear-counter states across users stay indeterminate, whatever blnClearCounter
            ' says.
            Me.chkClearCounter_Acs.CheckState = CheckState.Indeterminate
            ''１つのユーサの設定クリアは不定ではない場合
        Else
            Me.chkClearCounter_Acs.CheckState = If(blnClearCounter, CheckState.Checked, CheckState.Unchecked)
        End If
        ''一括制限設定の場合チェックボックス制御
        If objLimitSetting.Equals Then
            ' Same rule as the other overload: when the limit settings are equal, editing is
            ' checked and hidden; otherwise it is unchecked and shown.
            With Me.chkEdit_Acs
                .CheckState = CheckState.Checked
                .Visible = False
            End With
        Else
            With Me.chkEdit_Acs
                .CheckState = CheckState.Unchecked
                .Visible = True
            End With
        End If
        ''不定、設定有、設定無の場合(初期)の状態分け
        Me.SetEnabled()
    End Sub

    ''' <summary>
    ''' データを取得する
    ''' </summary>
    ''' <param name="objTrackSetting">取得するデータ</param>
    ''' <param name="blnClearCounter">不定、チェック、非チェック(初期)</param>
    ''' <param name="objLimitSetting">限度値設定オリジナル</param>
    ''' <remarks></remarks>
    Public Sub GetData(ByRef objTrackSetting As CTrackSetting, ByRef blnClearCounter As Boolean, _
                        ByRef objLimitSetting As CLimitSetting)
        ' Only a Checked edit box copies the children's values. Unchecked, and also Indeterminate,
        ' take the Else branch.
        If Me.chkEdit_Acs.CheckState = System.Windows.Forms.CheckState.Checked Then
            ' Each child writes its on/off flag and limit into the setting object and its bounds
            ' into objLimitSetting. Because these are reference types, the caller sees the changes
            ' through the objects it passed in.
            With objTrackSetting
                ''トータル、カラー、Bw設定の有無、限度値を取得
                Me.ctlTotal.GetData(.TotalPrint.IsLimitOn, .TotalPrint.Limit, objLimitSetting.TotalLimit)
                Me.ctlColor.GetData(.ColorPrint.IsLimitOn, .ColorPrint.Limit, objLimitSetting.ColorLimit)
                Me.ctlBw.GetData(.BwPrint.IsLimitOn, .BwPrint.Limit, objLimitSetting.BwLimit)
            End With
            ' ExecuteLimitSetting tells the caller whether the limit values should be applied at
            ' all.
            objLimitSetting.ExecuteLimitSetting = True
            '' 編集するにチェックを付いていない場合、く塩でも無効とする
        Else
            ' With editing off, all three limits are forced off, and their Limit values are left
            ' untouched.
            objTrackSetting.TotalPrint.IsLimitOn = False
            objTrackSetting.ColorPrint.IsLimitOn = False
            objTrackSetting.BwPrint.IsLimitOn = False
            objLimitSetting.ExecuteLimitSetting = False
        End If
        ' The clear-counter state is copied back into objLimitSetting.ClearCounterCheck so an
        ' indeterminate state survives the round trip.
        With Me.chkClearCounter_Acs
            objLimitSetting.ClearCounterCheck.CheckState = .CheckState
            ' WinForms CheckBox.Checked is True for Indeterminate as well as Checked. An
            ' indeterminate box therefore yields blnClearCounter = True, and ExecuteCounterSetting
            ' = False below tells the caller not to apply it.
            blnClearCounter = .Checked
            ' Example: Indeterminate gives ExecuteCounterSetting False; Checked or Unchecked gives
            ' True, with blnClearCounter True or False respectively.
            If .CheckState = CheckState.Indeterminate Then
                objLimitSetting.ExecuteCounterSetting = False
            Else
                objLimitSetting.ExecuteCounterSetting = True
            End If
        End With
    End Sub
    ''' <summary>
    ''' データを取得する
    ''' </summary>
    ''' <param name="objUserSetting">取得するデータ</param>
    ''' <param name="blnClearCounter">不定、チェック、非チェック(初期)</param>
    ''' <param name="objLimitSetting">限度値設定オリジナル</param>
    ''' <remarks></remarks>
    Public Sub GetData(ByRef objUserSetting As CAuthUserSetting, ByRef blnClearCounter As Boolean, _
                        ByRef objLimitSetting As CLimitSetting)
        '' 編集するにチェックを付くていたら、page毎設定をチェックして、データを取る
        If Me.chkEdit_Acs.CheckState = System.Windows.Forms.CheckState.Checked Then
            ' Same read-back as the CTrackSetting overload, here into the user setting's three
            ' print limits.
            With objUserSetting
                ''トータル、カラー、Bw設定の有無、限度値を取得
                Me.ctlTotal.GetData(.TotalPrint.IsLimitOn, .TotalPrint.Limit, objLimitSetting.TotalLimit)
                Me.ctlColor.GetData(.ColorPrint.IsLimitOn, .ColorPrint.Limit, objLimitSetting.ColorLimit)
                Me.ctlBw.GetData(.BwPrint.IsLimitOn, .BwPrint.Limit, objLimitSetting.BwLimit)
            End With
            objLimitSetting.ExecuteLimitSetting = True
            '' 編集するにチェックを付いていない場合、く塩でも無効とする
        Else
            ' With editing off, all three user limits are forced off and ExecuteLimitSetting is
            ' cleared.
            objUserSetting.TotalPrint.IsLimitOn = False
            objUserSetting.ColorPrint.IsLimitOn = False
            objUserSetting.BwPrint.IsLimitOn = False
            objLimitSetting.ExecuteLimitSetting = False
        End If
        With Me.chkClearCounter_Acs
            objLimitSetting.ClearCounterCheck.CheckState = .CheckState
            ' As in the other overload, an indeterminate clear-counter box returns True here, and
            ' only ExecuteCounterSetting marks it as not to be applied.
            blnClearCounter = .Checked
            If .CheckState = CheckState.Indeterminate Then
                objLimitSetting.ExecuteCounterSetting = False
            Else
                objLimitSetting.ExecuteCounterSetting = True
            End If
        End With
    End Sub


    ''' <summary>
    ''' Turning on the total limit turns off the colour and black-and-white limits. The reverse
    ''' handlers only turn total off, so colour and black-and-white can both be on at once.
    ''' </summary>
    Private Sub ctlTotal_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctlTotal.CheckedChanged
        If Me.ctlTotal.DoSetting Then
            Me.ctlColor.DoSetting = False
            Me.ctlBw.DoSetting = False
        End If
    End Sub

    ''' <summary>
    ''' Turning on the colour limit turns off total; black-and-white is left as it is.
    ''' </summary>
    Private Sub ctlColor_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctlColor.CheckedChanged
        If Me.ctlColor.DoSetting Then
            Me.ctlTotal.DoSetting = False
        End If
    End Sub

    ''' <summary>
    ''' Turning on the black-and-white limit turns off total; colour is left as it is.
    ''' </summary>
    Private Sub ctlBw_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctlBw.CheckedChanged
        If Me.ctlBw.DoSetting Then
            Me.ctlTotal.DoSetting = False
        End If
    End Sub

    ''' <summary>
    ''' 初期化する
    ''' </summary>
    ''' <param name="objDefine"></param>
    ''' <param name="objToolTip"></param>
    ''' <remarks></remarks>
    Public Sub InitControl(ByVal objDefine As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Auth.CTrackSetting, ByRef objToolTip As System.Windows.Forms.ToolTip)
        ' Each child is initialised with the defined limit for its print kind and with the shared
        ' tooltip.
        Me.ctlTotal.InitControl(objDefine.TotalPrint.Limit, objToolTip)
        Me.ctlColor.InitControl(objDefine.ColorPrint.Limit, objToolTip)
        Me.ctlBw.InitControl(objDefine.BwPrint.Limit, objToolTip)
        ' Each call appends "*:" to the label text, so calling InitControl twice leaves "*:*:" at
        ' the end.
        LabelLimitSetting = LabelLimitSetting & "*:"

        '' カウンタクリア
        UserComponent.CCheckBox.InitControl(Me.chkClearCounter_Acs, objToolTip)
        '' 編集する
        UserComponent.CCheckBox.InitControl(Me.chkEdit_Acs, objToolTip)

    End Sub
    ''' <summary>
    ''' 初期化する
    ''' </summary>
    ''' <param name="objDefine"></param>
    ''' <param name="objToolTip"></param>
    ''' <remarks></remarks>
    Public Sub InitControl(ByVal objDefine As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Auth.CAuthUserSetting, ByRef objToolTip As System.Windows.Forms.ToolTip)
        ' Same initialisation as the CTrackSetting overload, using the user setting's defined
        ' limits.
        Me.ctlTotal.InitControl(objDefine.TotalPrint.Limit, objToolTip)
        Me.ctlColor.InitControl(objDefine.ColorPrint.Limit, objToolTip)
        Me.ctlBw.InitControl(objDefine.BwPrint.Limit, objToolTip)
        ' As in the other overload, this appends "*:" once per call.
        LabelLimitSetting = LabelLimitSetting & "*:"

        '' カウンタクリア
        UserComponent.CCheckBox.InitControl(Me.chkClearCounter_Acs, objToolTip)
        '' 編集する
        UserComponent.CCheckBox.InitControl(Me.chkEdit_Acs, objToolTip)

    End Sub

    ''' <summary>
    ''' Keeps the children's Enabled state in step whenever the user toggles the edit box.
    ''' </summary>
    Private Sub chkEdit_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEdit_Acs.CheckedChanged
        Call SetEnabled()
    End Sub

    ''' <summary>
    ''' 状態設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetEnabled()
        ' Indeterminate matches neither case and leaves blnOk False, so only a Checked edit box
        ' enables the children.
        Dim blnOk As Boolean = False
        Select Case Me.chkEdit_Acs.CheckState
            Case CheckState.Checked
                blnOk = True
            Case CheckState.Unchecked
                blnOk = False
        End Select
        ' Example: Checked enables all three children, while Unchecked or Indeterminate disables
        ' all three.
        Me.ctlTotal.Enabled = blnOk
        Me.ctlColor.Enabled = blnOk
        Me.ctlBw.Enabled = blnOk

    End Sub
    ''' <summary>
    ''' データを取得する
    ''' </summary>
    ''' <param name="objTrackSetting">取得するデータ</param>
    ''' <remarks></remarks>
    Public Sub CheckIndeterminate(ByRef objTrackSetting As CTrackSetting)

        ' Only acts while editing is checked. When it is not, GetData's Else branch has already
        ' switched all three limits off.
        If Me.chkEdit_Acs.CheckState = System.Windows.Forms.CheckState.Checked Then
            ' An indeterminate child checkbox means the value is mixed across targets, so the
            ' limit is written as off rather than on.
            If Me.ctlTotal.chkSetting_Acs.CheckState = System.Windows.Forms.CheckState.Indeterminate Then
                objTrackSetting.TotalPrint.IsLimitOn = False
            End If
            If Me.ctlColor.chkSetting_Acs.CheckState = System.Windows.Forms.CheckState.Indeterminate Then
                objTrackSetting.ColorPrint.IsLimitOn = False
            End If
            If Me.ctlBw.chkSetting_Acs.CheckState = System.Windows.Forms.CheckState.Indeterminate Then
                objTrackSetting.BwPrint.IsLimitOn = False
            End If

        End If


    End Sub
    ''' <summary>
    ''' データを取得する
    ''' </summary>
    ''' <param name="objUserSetting">取得するデータ</param>
    ''' <remarks></remarks>
    Public Sub CheckIndeterminate(ByRef objUserSetting As CAuthUserSetting)

        ' Same rule for a user setting: with editing checked, each child left indeterminate forces
        ' its IsLimitOn to False, and the other flags are untouched.
        If Me.chkEdit_Acs.CheckState = System.Windows.Forms.CheckState.Checked Then
            If Me.ctlTotal.chkSetting_Acs.CheckState = System.Windows.Forms.CheckState.Indeterminate Then
                objUserSetting.TotalPrint.IsLimitOn = False
            End If
            If Me.ctlColor.chkSetting_Acs.CheckState = System.Windows.Forms.CheckState.Indeterminate Then
                objUserSetting.ColorPrint.IsLimitOn = False
            End If
            If Me.ctlBw.chkSetting_Acs.CheckState = System.Windows.Forms.CheckState.Indeterminate Then
                objUserSetting.BwPrint.IsLimitOn = False
            End If

        End If


    End Sub

End Class
End Namespace
