' Combines two radio buttons, a check box and a combo box into one setting editor whose state is a
' mode keyword, a check flag and a combo value. The host calls InitControl and InitCombo first,
' then SetData to load a stored setting. GetData, GetValue and GetText read that state back as
' separate values, as a comma-joined value string, or as display text. The first radio means
' "BackgroundRemoval" and the second "ColorGroundRemoval". Ticking the check box disables the
' combo and title label and drops the combo value from the output, and user changes are relayed
' through DataChanged.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common


Namespace GUI.Setting.Address.UserControl

    '-----------------------------------------------------------------------------------------------------------------------
    ' クラス名         :UCtlDetailRadioCheck
    ' クラス日本語名   :内容説明グループ(「ラジオ項目、チェック項目、リスト項目」)ユーザーコントロールクラス
    '
    ' 機能             :ラジオ項目、チェック項目、リスト項目の操作を行う。
    '-----------------------------------------------------------------------------------------------------------------------
    Public Class UCtlDetailRadioCheck
        Inherits System.Windows.Forms.UserControl

        ''' <summary>
        ''' Raised with this control as sender when the first radio, the check box or (after
        ''' InitCombo) the combo selection changes; the original EventArgs are passed through.
        ''' </summary>
        Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

#Region " プロパティ "

        Public Property RadioText1() As String
            Get
                Return rdoData1_Acs.Text
            End Get
            Set(ByVal Value As String)
                rdoData1_Acs.Text = Value
            End Set

        End Property

        Public Property RadioText2() As String
            Get
                Return rdoData2_Acs.Text
            End Get
            Set(ByVal Value As String)
                rdoData2_Acs.Text = Value
            End Set
        End Property

        Public Property CheckText() As String
            Get
                Return chkData_Acs.Text
            End Get
            Set(ByVal Value As String)
                chkData_Acs.Text = Value
            End Set
        End Property

        Public Property LabelText1() As String
            Get
                Return lblTitleName_Acs.Text
            End Get
            Set(ByVal Value As String)
                lblTitleName_Acs.Text = Value
            End Set
        End Property

        Public Property HelpText() As String
            Get
                Return lblDetail.Text
            End Get
            Set(ByVal Value As String)
                lblDetail.Text = Value
            End Set
        End Property

#End Region

#Region "初期化処理"

        Public Sub InitControl(ByRef objToolTip As System.Windows.Forms.ToolTip)

            'チェックボックスの初期化
            CCheckBox.InitControl(chkData_Acs, objToolTip)

            'コンボボックスの初期化
            CComboBox.InitControl(Nothing, cmbData, lblTitleName_Acs, objToolTip)

            'ラジオボックスの初期化
            CRadioButton.InitControl(rdoData1_Acs, objToolTip)
            CRadioButton.InitControl(rdoData2_Acs, objToolTip)

            ' Reads the last character of the title, so the title must not be empty or Substring
            ' throws ArgumentOutOfRangeException; "Level" becomes "Level:", while "Level:" is left
            ' as is, so repeated calls add no second colon.
            If lblTitleName_Acs.Text.Substring(lblTitleName_Acs.Text.Length - 1, 1) <> ":" Then
                'コロン追加
                lblTitleName_Acs.Text = lblTitleName_Acs.Text & ":"
            End If
        End Sub

        Public Sub InitCombo(ByVal _DataList1 As ArrayList, ByVal _DataList2 As ArrayList)
            'コンボボックスにデータを設定
            CFormUtility.SetComboBoxItem(cmbData, _DataList1)

            ' The handler is attached only after the items are filled, so filling raises no
            ' DataChanged; each call attaches one more handler, so calling this twice makes every
            ' selection change raise DataChanged twice.
            AddHandler cmbData.SelectedValueChanged, AddressOf cmbData_SelectedValueChanged
        End Sub

        ''' <summary>
        ''' Call after InitCombo so _Value can match a combo item; a mode other than the two
        ''' keywords changes no control, but the combo enable state is still re-applied from the
        ''' check box.
        ''' </summary>
        Public Sub SetData(ByVal _Mode As String, ByVal _Checked As Boolean, ByVal _Value As String)
            Select Case _Mode
                Case "BackgroundRemoval"
                    chkData_Acs.Checked = _Checked
                    cmbData.SelectedValue = _Value
                    ' If this changes the radio's state, its CheckedChanged handler runs, so
                    ' loading can itself raise DataChanged.
                    rdoData1_Acs.Checked = True
                Case "ColorGroundRemoval"
                    chkData_Acs.Checked = _Checked
                    cmbData.SelectedValue = _Value
                    rdoData2_Acs.Checked = True
            End Select

            'チェック状態に応じてコンボボックスの活性を切り替える
            SetRadioControlEnabled(rdoData1_Acs.Checked)
        End Sub

        ''' <summary>
        ''' When the check box is ticked, _Value is not assigned and keeps whatever the caller
        ''' passed in, matching CreateValueList, which drops the value in that case.
        ''' </summary>
        Public Sub GetData(ByRef _Mode As String, ByRef _Checked As Boolean, ByRef _Value As String)
            If rdoData1_Acs.Checked = True Then
                _Mode = "BackgroundRemoval"
                _Checked = chkData_Acs.Checked
                If chkData_Acs.Checked = False Then
                    _Value = CStr(cmbData.SelectedValue)
                End If
            Else
                _Mode = "ColorGroundRemoval"
                _Checked = chkData_Acs.Checked
                If chkData_Acs.Checked = False Then
                    _Value = CStr(cmbData.SelectedValue)
                End If
            End If
        End Sub

        ''' <summary>
        ''' With the first radio only the check text or combo text is returned, and with the second
        ''' radio _RadioValue2 is prefixed; for example, second radio, box unticked, combo text "50"
        ''' and _RadioValue2 "Color" give "Color,50".
        ''' </summary>
        Public Function GetText(ByVal _CheckedValue As String, ByVal _RadioValue1 As String, ByVal _RadioValue2 As String) As String
            Dim Ret As String

            If rdoData1_Acs.Checked = True Then
                If chkData_Acs.Checked = True Then
                    Ret = _CheckedValue
                Else
                    Ret = cmbData.Text
                End If
            Else
                If chkData_Acs.Checked = True Then
                    Ret = _RadioValue2 & "," & _CheckedValue
                Else
                    Ret = _RadioValue2 & "," & cmbData.Text
                End If

            End If

            Return Ret
        End Function

        ''' <summary>
        ''' The Boolean is converted to "True" or "False"; ("BackgroundRemoval", False, "3") gives
        ''' "BackgroundRemoval,False,3", ("ColorGroundRemoval", True, "3") gives
        ''' "ColorGroundRemoval,True", and an unknown mode gives an empty string.
        ''' </summary>
        Public Function CreateValueList(ByVal _Mode As String, ByVal _Checked As Boolean, ByVal _Value As String) As String

            Select Case _Mode

                Case "BackgroundRemoval"
                    If _Checked = True Then
                        Return _Mode & "," & _Checked
                    Else
                        Return _Mode & "," & _Checked & "," & _Value
                    End If

                Case "ColorGroundRemoval"
                    If _Checked = True Then
                        Return _Mode & "," & _Checked
                    Else
                        Return _Mode & "," & _Checked & "," & _Value
                    End If

            End Select

            Return ""
        End Function

        ''' <summary>
        ''' Encodes the current state with the combo's SelectedValue, not its display text as
        ''' GetText uses.
        ''' </summary>
        Public Function GetValue() As String

            If rdoData1_Acs.Checked = True Then
                Return CreateValueList("BackgroundRemoval", chkData_Acs.Checked, CStr(cmbData.SelectedValue))
            Else
                Return CreateValueList("ColorGroundRemoval", chkData_Acs.Checked, CStr(cmbData.SelectedValue))
            End If

        End Function

#End Region

#Region "イベント関連処理"

        Private Sub rdoData1_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoData1_Acs.CheckedChanged
            'チェック状態に応じてコンボボックスの活性を切り替える
            SetRadioControlEnabled(rdoData1_Acs.Checked)

            '変更イベントを起こす
            RaiseEvent DataChanged(Me, e)

        End Sub
        Private Sub chkData_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkData_Acs.CheckedChanged
            '背景濃度チェック時にコンボエリアの制御
            SetControlEnabled(chkData_Acs.Checked)

            '変更イベントを起こす
            RaiseEvent DataChanged(Me, e)

        End Sub
        Private Sub cmbData_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            '変更イベントを起こす
            RaiseEvent DataChanged(Me, e)
        End Sub

#End Region

#Region "制御用関数"

        '説明：チェックやラジオの状態で活性・非活性を切り替える
        '引数：blnEnabled(真偽値 ):　状態
        Private Sub SetControlEnabled(ByVal blnEnabled As Boolean, Optional ByVal objSetFocusControl As System.Windows.Forms.ComboBox = Nothing)
            ' Ticking the box disables the combo and its title label, and unticking enables them;
            ' focus moves only when a combo is given and it is enabled.
            cmbData.Enabled = Not blnEnabled
            lblTitleName_Acs.Enabled = Not blnEnabled

            If Not (objSetFocusControl Is Nothing) Then
                If objSetFocusControl.Enabled Then
                    objSetFocusControl.Focus()
                End If
            End If
        End Sub
        Private Sub SetRadioControlEnabled(ByVal blnEnabled As Boolean)
            ' The combo state follows the check box alone, and only while the check box is
            ' enabled; a disabled check box leaves the combo as it is.
            If chkData_Acs.Enabled Then
                SetControlEnabled(chkData_Acs.Checked)
            End If
        End Sub

#End Region

    End Class
End Namespace
