' Shows one usage limit row on the authentication settings tab: a check box that turns the limit
' on, a text box for the limit, a default limit label and a counter label. InitControl applies the
' item definition (length limit, min/max text and tooltips), SetData loads the row and GetData
' reads it back. When the user ticks the box, the handler forces the limit to be a number that
' rounds to at least 1, then forwards the change as this control's CheckedChanged event. An
' Indeterminate CLimitBox state from the caller shows the row blank and locked instead of loading
' values.
Namespace GUI.Setting.Authentication.UserControl
''' <summary>
''' 上限値設定ユーザーコントロール(Authentication Setting タブ用)
''' </summary>
''' <remarks></remarks>
Public Class UCtlLimitSetting

    ''' <summary>
    ''' Raised only after the handler has adjusted the limit text, with the inner check box passed
    ''' on as sender.
    ''' </summary>
    Public Event CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    Public Property TitleLabel() As String
        Get
            Return Me.lblName.Text
        End Get
        Set(ByVal value As String)
            Me.lblName.Text = value
        End Set
    End Property

    Public Property SettingLabel() As String
        Get
            Return Me.chkSetting_Acs.Text
        End Get
        Set(ByVal value As String)
            Me.chkSetting_Acs.Text = value
        End Set
    End Property

    Public Property MaxLabel() As String
        Get
            Return Me.lblMaxValue.Text
        End Get
        Set(ByVal value As String)
            Me.lblMaxValue.Text = value
        End Set
    End Property

    Public Property DoSetting() As Boolean
        Get
            ' WinForms reports Checked as True for Indeterminate as well, so a mixed box reads as
            ' True here.
            Return Me.chkSetting_Acs.Checked
        End Get
        Set(ByVal Value As Boolean)
            ' The handler is detached so that setting the value from code neither replaces the
            ' limit with "1" nor raises CheckedChanged. It has no Handles clause, and it is attached
            ' only here and in the mixed state of SetData, so clicks have no effect until one of
            ' them has run.
            RemoveHandler chkSetting_Acs.CheckedChanged, AddressOf chkSetting_Acs_CheckedChanged
            Me.chkSetting_Acs.CheckState = If(Value, CheckState.Checked, CheckState.Unchecked)
            ' Enabled is set directly because the handler that would normally keep it in step is
            ' detached at this point.
            Me.txtSettingLimitValue.Enabled = Value
            AddHandler chkSetting_Acs.CheckedChanged, AddressOf chkSetting_Acs_CheckedChanged
        End Set
    End Property

    Public Property LimitDefaultValue() As String
        Get
            Return Me.lblLimitValue.Text
        End Get
        Set(ByVal Value As String)
            Me.lblLimitValue.Text = Value
        End Set
    End Property

    Public Property LimitSettingValue() As String
        Get
            Return Me.txtSettingLimitValue.Text
        End Get
        Set(ByVal Value As String)
            Me.txtSettingLimitValue.Text = Value
        End Set
    End Property

    Public Property CounterValue() As String
        Get
            Return Me.lblCounterValue.Text
        End Get
        Set(ByVal Value As String)
            Me.lblCounterValue.Text = Value
        End Set
    End Property

    Public Sub SetFocusDoSetting()
        'この関数は専用です。
        'フォーカス移動時のチェックを考慮してあります。

        Me.chkSetting_Acs.Focus()

    End Sub

    Public Sub SetFocusLimitValue()
        Me.txtSettingLimitValue.Focus()
    End Sub

    Private Sub chkSetting_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Runs for user clicks once attached and keeps the text box editable only while the limit
        ' is on.
        Me.txtSettingLimitValue.Enabled = Me.chkSetting_Acs.Checked
        If Me.chkSetting_Acs.Checked = True Then
            If IsNumeric(Me.LimitSettingValue) = False Then
                ' Any non-numeric text, including an empty box, becomes "1" before the rounding
                ' check below, so CDbl never sees invalid text.
                Me.LimitSettingValue = "1"
            End If
            '2012/02/01 add Start (Redmine#3481)
            If Math.Round(CDbl(Me.LimitSettingValue)) = 0 Then
                ' Values that round to zero also become "1". "0.4" rounds to 0, and so does "0.5"
                ' because Math.Round rounds halves to even by default; "0.6" rounds to 1 and is
                ' kept as typed.
                Me.LimitSettingValue = "1"
            End If
            '2012/02/01 add End (Redmine#3481)
        End If
        ' Raised on every change, including unchecking, so the parent can react to both
        ' directions.
        RaiseEvent CheckedChanged(sender, e)
    End Sub

    Public Sub GetData(ByRef blnLimitOn As Boolean, ByRef strLimitSettingValue As String, ByRef objLimitBox As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Authentication.Parameter.CLimitBox)
        ' Copies the raw state, including Indeterminate, so the caller's CLimitBox records a mixed
        ' row as mixed.
        objLimitBox.CheckState = Me.chkSetting_Acs.CheckState
        blnLimitOn = Me.DoSetting
        If blnLimitOn = True Then
            strLimitSettingValue = Me.LimitSettingValue
        Else
            ' A limit that is off is always reported as "0", whatever text remains in the box.
            strLimitSettingValue = "0"
        End If

    End Sub

    Public Sub SetData(ByVal blnLimitOn As Boolean, ByVal strLimitSettingValue As String, ByVal strCounterValue As String, ByVal objLimitBox As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Authentication.Parameter.CLimitBox, ByVal blnLimitDefaultOn As Boolean, ByVal strLimitDefaultValue As String, blnIsDisplay As Boolean)

        'チェック状態をセット
        If objLimitBox.CheckState = CheckState.Indeterminate Then
            ' In the mixed state, DoSetting is not touched, so the handler is attached here
            ' and the fields are blanked and locked.
            RemoveHandler chkSetting_Acs.CheckedChanged, AddressOf chkSetting_Acs_CheckedChanged
            Me.chkSetting_Acs.CheckState = CheckState.Indeterminate
            AddHandler chkSetting_Acs.CheckedChanged, AddressOf chkSetting_Acs_CheckedChanged
            ' The "-" placeholder is centred, matching the no-default case below.
            Me.LimitDefaultValue = "-"
            Me.lblLimitValue.TextAlign = ContentAlignment.MiddleCenter
            Me.LimitSettingValue = ""
            Me.CounterValue = ""
            Me.txtSettingLimitValue.Enabled = False
        Else

            ' Assigning through DoSetting keeps the handler detached, so a loaded limit of 0 or
            ' non-numeric text is kept rather than replaced with "1".
            Me.DoSetting = blnLimitOn

            'init control
            If blnLimitDefaultOn = True And blnIsDisplay Then
                '制約上限値が存在する時は、上限値を設定し配置を調整
                Me.LimitDefaultValue = strLimitDefaultValue
                ' The default limit is shown only when it exists and blnIsDisplay is set; numbers
                ' are right-aligned, while "-" is centred.
                Me.lblLimitValue.TextAlign = ContentAlignment.MiddleRight
            Else
                '制約上限値が存在しない時は、クリアする。
                Me.LimitDefaultValue = "-"
                Me.lblLimitValue.TextAlign = ContentAlignment.MiddleCenter
            End If

            ' Set after DoSetting, so the text box is already enabled or disabled to match the
            ' loaded state.
            Me.LimitSettingValue = strLimitSettingValue
            Me.CounterValue = strCounterValue

        End If
    End Sub

    Private Function GetOnlyNumericResource(ByVal objDefineItem As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem) As String
        ' Formats the "Useful_OnlyNumeric" resource with MaxLength as its first argument; a
        ' MaxLength of "5" fills in 5, and a non-numeric MaxLength gives "".
        If IsNumeric(objDefineItem.MaxLength) Then
            Return String.Format(DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library.CResource.GetResource("Useful_OnlyNumeric", "", ""), CInt(objDefineItem.MaxLength).ToString)
        Else
            Return ""
        End If
    End Function

    Public Sub InitControl(ByVal objDefineItem As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem, _
                           ByRef objToolTip As ToolTip)
        Dim strLen As Integer = 0
        ' The length limit comes from MaxLength if it is numeric, otherwise from the number of
        ' characters in Max (a Max of "9999" gives 4), otherwise UShort.MaxValue, which is 65535.
        If IsNumeric(objDefineItem.MaxLength) Then
            strLen = CInt(objDefineItem.MaxLength)
            txtSettingLimitValue.MaxLength = strLen
        ElseIf IsNumeric(objDefineItem.Max) Then
            strLen = Len(objDefineItem.Max)
            txtSettingLimitValue.MaxLength = strLen
        Else
            strLen = 0
            txtSettingLimitValue.MaxLength = UShort.MaxValue
        End If

        ' The label's current text serves as the format string, with Min filling the first
        ' placeholder and Max the second.
        lblMaxValue.Text = String.Format(lblMaxValue.Text, objDefineItem.Min, objDefineItem.Max)

        ' The item name taken from the title label becomes the heading of the text box tooltip.
        Dim ItemName As String = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.CTitle.GetItemName(Me.lblName.Text)

        Call DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.CTitle.DispToolTip(txtSettingLimitValue, objToolTip, ItemName, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library.CResource.GetResource("ToolTipDefault_TextBox", "", ""))

        'チェックボックスのツールチップを設定する
        Call DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.CCheckBox.InitControl(chkSetting_Acs, objToolTip)

    End Sub

End Class
End Namespace
