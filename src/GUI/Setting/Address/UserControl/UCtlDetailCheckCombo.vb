' Pairs a check box with a combo box so that a setting is either automatic (box checked) or picked
' from a list (box unchecked). While the box is checked, the combo box and its title label are
' disabled. SetData loads a saved state. GetData, GetValue and GetText read the state back. Check
' box toggles always raise DataChanged to the host; combo selection changes also raise it once
' InitCombo has run.
Namespace GUI.Setting.Address.UserControl
Public Class UCtlDetailCheckCombo

#Region "定数変数"
#End Region

#Region "プロパティ"
    ''' <summary>
    ''' Sender is this user control, not the inner check box or combo box, so the host can handle
    ''' every instance the same way.
    ''' </summary>
    Public Event DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    Public Property CheckText() As String
        Get
            Return chkData_Acs.Text
        End Get
        Set(ByVal Text As String)
            chkData_Acs.Text = Text
        End Set
    End Property

    Public Property LabelText() As String
        Get
            Return lblTitleName_Acs.Text
        End Get
        Set(ByVal Text As String)
            lblTitleName_Acs.Text = Text
        End Set
    End Property

    Public Property HelpText() As String
        Get
            Return lblDetail.Text
        End Get
        Set(ByVal Text As String)
            lblDetail.Text = Text
        End Set
    End Property

    Public Sub SetData(ByVal _DoAutoSetting As Boolean, ByVal _Value As String)
        chkData_Acs.Checked = _DoAutoSetting
        cmbData.SelectedValue = _Value
        ' The CheckedChanged handler only runs when Checked actually changes, so this explicit
        ' call keeps the enabled state right even when the box already held _DoAutoSetting.
        SetControlEnabled(_DoAutoSetting)

    End Sub

    Public Sub GetData(ByRef _Checked As Boolean, ByRef _Value As String)
        _Checked = chkData_Acs.Checked

        ' When the box is checked, _Value is left as the caller passed it, so the caller's own
        ' default survives.
        If chkData_Acs.Checked = False Then
            _Value = cmbData.SelectedValue
        End If

    End Sub

    Public Sub InitCombo(ByVal _DataList As ArrayList)
        Library.CFormUtility.SetComboBoxItem(cmbData, _DataList)
        ' The handler is attached after the items are filled, so loading the list does not raise
        ' DataChanged. Each further call adds another handler.
        AddHandler cmbData.SelectedValueChanged, AddressOf cmbData_SelectedValueChanged
    End Sub

    ''' <summary>
    ''' When the box is checked, the caller's text stands in for the automatic case. When it is
    ''' unchecked, the result is the combo's displayed text, not its SelectedValue.
    ''' </summary>
    Public Function GetText(ByVal _CheckedValue As String) As String
        If chkData_Acs.Checked Then
            Return _CheckedValue
        Else
            Return cmbData.Text
        End If
    End Function

    ''' <summary>
    ''' Booleans concatenate as their names, so (True, "03") gives "True" and (False, "03") gives
    ''' "False,03". A value is only stored when the box is off.
    ''' </summary>
    Public Function CreateValueList(ByVal _Checked As Boolean, ByVal _Value As String) As String
        If _Checked = True Then
            Return _Checked & ""
        Else
            Return _Checked & "," & _Value
        End If

    End Function

    Public Function GetValue() As String
        Return CreateValueList(chkData_Acs.Checked, Me.cmbData.SelectedValue)
    End Function

#End Region

#Region "イベント処理"
    ''' <summary>
    ''' チェックボックス値変更
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub chkData_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkData_Acs.CheckedChanged
        '追加カスタマイズ処理 START -----------------------------------
        SetControlEnabled(chkData_Acs.Checked)
        '追加カスタマイズ処理 END -------------------------------------

        RaiseEvent DataChanged(Me, e)

    End Sub

    Private Sub cmbData_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent DataChanged(Me, e)
    End Sub

#End Region

#Region "プライベートメソッド"

    ''' <summary>
    ''' チェックボックスのON/OFFにより、関連するコントロールをDisableにします。
    ''' </summary>
    ''' <param name="blnEnabled"></param>
    ''' <remarks></remarks>
    Private Sub SetControlEnabled(ByVal blnEnabled As Boolean, Optional ByVal objSetFocusControl As ComboBox = Nothing)
        ' The flag is inverted here: a checked box disables the combo and label, and an unchecked
        ' box enables them.
        Me.cmbData.Enabled = Not blnEnabled
        Me.lblTitleName_Acs.Enabled = Not blnEnabled

        ' Focus is only moved to an enabled control. The callers in this class pass no control, so
        ' focus stays where it was.
        If objSetFocusControl IsNot Nothing AndAlso objSetFocusControl.Enabled Then
            objSetFocusControl.Focus()
        End If

    End Sub
#End Region

#Region "パブリックメソッド"
    ''' <summary>
    ''' コントロールの初期設定を行います。
    ''' </summary>
    ''' <param name="objToolTip">ツールチップオブジェクト</param>
    ''' <remarks>必須設定項目は項目名の先頭に＊(米)が追加されます。</remarks>
    Public Sub InitControl(ByRef objToolTip As System.Windows.Forms.ToolTip)

        'コントロール・ラベル・設定値へ値設定
        UserComponent.CCheckBox.InitControl(chkData_Acs, objToolTip)
        UserComponent.CComboBox.InitControl(Nothing, cmbData, lblTitleName_Acs, objToolTip)

        ' Appends a trailing colon only if one is missing, so repeated calls do not stack colons.
        ' An empty label text makes the Substring start index -1 and throws.
        If Not lblTitleName_Acs.Text.Substring(lblTitleName_Acs.Text.Length - 1, 1).Equals(":") Then
            lblTitleName_Acs.Text = lblTitleName_Acs.Text & ":"
        End If


    End Sub

#End Region

End Class
End Namespace
