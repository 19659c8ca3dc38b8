' Pairs a check box with a combo box, where checking the box turns the list choice on, the inverse
' of the automatic-setting variant. While the box is unchecked, the combo box and its title label
' are disabled. SetData loads a saved state, and GetData, GetValue and GetText read it back. Check
' box toggles always raise DataChanged to the host; combo selection changes also raise it once
' InitCombo has run.
Namespace GUI.Setting.Address.UserControl
Public Class UCtlDetailCheckComboEnable
#Region "定数変数"
#End Region

#Region "プロパティ"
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
        ' The CheckedChanged handler only fires on an actual change, so this call keeps the
        ' enabled state in step when Checked was already equal to the argument.
        SetControlEnabled(_DoAutoSetting)

    End Sub

    Public Sub GetData(ByRef _Checked As Boolean, ByRef _Value As String)
        _Checked = chkData_Acs.Checked

        ' The value is read only when the box is checked. Otherwise _Value keeps whatever the
        ' caller passed in.
        If chkData_Acs.Checked Then
            _Value = cmbData.SelectedValue
        End If

    End Sub

    Public Sub InitCombo(ByVal _DataList As ArrayList)
        Library.CFormUtility.SetComboBoxItem(cmbData, _DataList)
        ' The handler is attached after filling, so loading the items raises no DataChanged. Each
        ' repeated call adds one more handler.
        AddHandler cmbData.SelectedValueChanged, AddressOf cmbData_SelectedValueChanged
    End Sub

    ''' <summary>
    ''' When the box is unchecked, the caller's text is returned. When it is checked, the combo's
    ''' displayed text is returned rather than its value.
    ''' </summary>
    Public Function GetText(ByVal _CheckedValue As String) As String
        If chkData_Acs.Checked = False Then
            Return _CheckedValue
        Else
            Return cmbData.Text
        End If
    End Function

    ''' <summary>
    ''' For example, (False, "03") gives "False", and (True, "03") gives "True,03". The value is
    ''' kept only when the box is on.
    ''' </summary>
    Public Function CreateValueList(ByVal _Checked As Boolean, ByVal _Value As String) As String
        If _Checked = False Then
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
        ' The flag is not inverted here: a checked box enables the combo and label.
        Me.cmbData.Enabled = blnEnabled
        Me.lblTitleName_Acs.Enabled = blnEnabled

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
        ' Unlike the automatic-setting variant, no colon is appended to the label here.
        UserComponent.CComboBox.InitControl(Nothing, cmbData, lblTitleName_Acs, objToolTip)

    End Sub

#End Region
End Class
End Namespace
