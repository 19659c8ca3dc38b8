' A user control that pairs a check box with a text input, where the check state decides whether
' the text counts as a value at all. InitControl records the input type, prepares the child
' controls and applies the password mask. SetData loads a state, and GetData, GetText and GetValue
' read it back in three shapes: by reference, as display text and as a comma list. Toggling the
' box enables or disables the input and its title label, and both toggles and text edits are
' raised to the owner as DataChanged.
Option Explicit On
Option Strict On
Namespace GUI.Setting.Address.UserControl
Public Class UCtlDetailCheckText

    Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    ''' <summary>
    ''' Recorded by InitControl and read by GetText to decide whether the entered text may be shown.
    ''' </summary>
    Private myTextBoxType As UserComponent.PsaInputText.ControlType

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' CheckBox表示テキスト
    ''' </summary>
    Public Property CheckText() As String
        Get
            Return chkData_Acs.Text
        End Get
        Set(ByVal value As String)
            chkData_Acs.Text = value
        End Set
    End Property

    ''' <summary>
    ''' ラベル表示テキスト
    ''' </summary>
    Public Property LabelText() As String
        Get
            Return lblTitleName_Acs.Text
        End Get
        Set(ByVal value As String)
            lblTitleName_Acs.Text = value
        End Set
    End Property

    ''' <summary>
    ''' 説明テキスト
    ''' </summary>
    Public Property HelpText() As String
        Get
            Return lblDetail.Text
        End Get
        Set(ByVal value As String)
            lblDetail.Text = value
        End Set
    End Property

    ''' <summary>
    ''' 値設定
    ''' </summary>
    Public Sub SetData(ByVal _Checked As Boolean, ByVal _Value As String)
        '各コントロール初期化
        chkData_Acs.Checked = _Checked
        ' Assigning Checked raises CheckedChanged only when the value actually changes, so the
        ' explicit SetControlEnabled call is still needed when it does not. Loading a state can
        ' therefore raise DataChanged.
        txtItem.Text = _Value
        'Enabled制御
        SetControlEnabled(_Checked)
    End Sub

    ''' <summary>
    ''' 値取得
    ''' </summary>
    Public Sub GetData(ByRef _Checked As Boolean, ByRef _Value As String)
        _Checked = chkData_Acs.Checked
        ' Text typed while unchecked is dropped on read, e.g. unchecked with "abc" gives _Checked
        ' False and _Value "".
        If chkData_Acs.Checked = True Then
            _Value = txtItem.Text
        Else
            _Value = ""
        End If
    End Sub

    ''' <summary>
    ''' チェックが無いときのテキストを指定してテキストを取得します
    ''' </summary>
    Public Function GetText(ByVal _UnCheckedValue As String) As String
        ' A checked password returns the "Function_On" resource text instead of the secret. An
        ' unchecked box returns the caller's placeholder whatever the input type.
        If chkData_Acs.Checked = True Then
            'チェックがON
            If myTextBoxType = UserComponent.PsaInputText.ControlType.Password Then
                'パスワードの場合は中身を隠す
                Return Library.CResource.GetResource("Function_On", "", "")
            Else
                'パスワード以外は内容を取得
                Return txtItem.Text
            End If
        Else
            'チェックがOFFの場合は指定された内容をリターン
            Return _UnCheckedValue
        End If
    End Function

    ''' <summary>
    ''' "チェックされているか、値"をカンマ区切りにしたテキストを返します
    ''' </summary>
    Public Function CreateValueList(ByVal _Checked As Boolean, ByVal _Value As String) As String
        ' CStr of a Boolean gives "True" or "False", so (True, "80") yields "True,80" and (False,
        ' "80") yields just "False".
        If _Checked = True Then
            Return CStr(_Checked) + "," + _Value
        Else
            Return CStr(_Checked)
        End If
    End Function

    ''' <summary>
    ''' 値取得
    ''' </summary>
    Public Function GetValue() As String
        ' Passes the raw text even when unchecked; CreateValueList drops it in that case, so the
        ' result matches GetData.
        Return CreateValueList(chkData_Acs.Checked, txtItem.Text)
    End Function

    Private Sub SetControlEnabled(ByVal blnEnabled As Boolean, Optional ByVal objSetFocusControl As TextBox = Nothing)

        ' The inner text control is what gets enabled, not txtItem itself; the title label is
        ' greyed along with it.
        txtItem.TextControl.Enabled = blnEnabled
        lblTitleName_Acs.Enabled = blnEnabled

        ' Focus moves only when a target is given and enabled, so unchecking never moves focus and
        ' SetData, which passes none, never takes it.
        If Not objSetFocusControl Is Nothing AndAlso _
            objSetFocusControl.Enabled = True Then
            objSetFocusControl.Focus()
        End If
    End Sub

    Private Sub chkData_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkData_Acs.CheckedChanged
        SetControlEnabled(chkData_Acs.Checked, txtItem.TextControl)
        RaiseEvent DataChanged(Me, e)
    End Sub

    Private Sub txtData_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItem.TextChanged
        RaiseEvent DataChanged(Me, e)
    End Sub

    ''' <summary>
    ''' アイテム内の部品を初期化します
    ''' </summary>
    Public Sub InitControl(ByVal objDefineItem As Define.Objects.Defines.Parameter.CDefineItem, _
                            ByVal objTextBoxType As UserComponent.PsaInputText.ControlType, _
                            ByRef objLabelNecessary As Label, _
                            ByRef objToolTip As ToolTip)
        ' Stored first because the masking check below and later GetText calls read it.
        myTextBoxType = objTextBoxType
        '必要なコントロールを初期化
        UserComponent.CCheckBox.InitControl(chkData_Acs, objToolTip)
        txtItem.InitControl(objDefineItem, objTextBoxType, lblTitleName_Acs, objLabelNecessary, objToolTip)
        'パスワードの場合はマスクする
        If myTextBoxType = UserComponent.PsaInputText.ControlType.Password Then
            ' Only the Password type gets the "*" mask here.
            txtItem.PasswordChar = "*"c
        End If

    End Sub

End Class
End Namespace
