' A user control with two combo boxes: one chooses whether color is set automatically, the other
' holds a monochrome value. The auto-color choice is kept in the list as the text "True" or
' "False" and converted to and from a Boolean by SetData, GetData and GetValue. InitCombo fills
' both lists and only then attaches the change handlers; after that, any selection change in
' either box is raised as DataChanged. InitControl prepares both combos and appends a colon to the
' monochrome label.
Option Strict On
Namespace GUI.Setting.Address.UserControl
Public Class UCtlDetailColorInfo

    ''' <summary>
    ''' SetData selects by these texts and GetData compares against them, so the color list's item
    ''' values are expected to match them exactly.
    ''' </summary>
    Private Const AUTOCOLOR As String = "True"
    Private Const NOTAUTOCOLOR As String = "False"

    Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    Public Sub New()

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

    End Sub

    Public Property LabelColorText() As String
        Get
            Return lblColor_Acs.Text
        End Get
        Set(ByVal value As String)
            lblColor_Acs.Text = value
        End Set
    End Property

    Public Property LabelMonoText() As String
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
    ''' 値設定(AutoColor=Trueなら、表示値は、Color)
    ''' </summary>
    Public Sub SetData(ByVal _DoAutoSetting As Boolean, ByVal _MonoValue As String)

        Dim colorValue As String = String.Empty
        If _DoAutoSetting = True Then
            colorValue = AUTOCOLOR
        Else
            colorValue = NOTAUTOCOLOR
        End If
        '各コントロール初期化
        cmbColorData.SelectedValue = colorValue
        ' Once InitCombo has attached the handlers, these assignments can raise DataChanged while
        ' a state is being loaded.
        cmbMonoData.SelectedValue = _MonoValue

    End Sub

    ''' <summary>
    ''' 値取得
    ''' </summary>
    Public Sub GetData(ByRef _Checked As Boolean, ByRef _MonoValue As String)
        ' String.Equals is ordinal and case-sensitive, so any selected value other than exactly
        ' "True" reads as False.
        If CStr(cmbColorData.SelectedValue).Equals(AUTOCOLOR) Then
            _Checked = True
        Else
            _Checked = False
        End If
        _MonoValue = CStr(cmbMonoData.SelectedValue)
    End Sub

    ''' <summary>
    ''' ComboBoxの項目を設定します
    ''' </summary>
    Public Sub InitCombo(ByVal _ColorDataList As ArrayList, ByVal _MonoDataList As ArrayList)
        Library.CFormUtility.SetComboBoxItem(cmbColorData, _ColorDataList)
        ' Attached after the items are set, so selection changes made while populating the list do
        ' not raise DataChanged.
        AddHandler cmbColorData.SelectedValueChanged, AddressOf cmbColorData_SelectedValueChanged
        Library.CFormUtility.SetComboBoxItem(cmbMonoData, _MonoDataList)
        AddHandler cmbMonoData.SelectedValueChanged, AddressOf cmbMonoData_SelectedValueChanged
    End Sub

    ''' <summary>
    ''' チェックがONの時に表示するテキストを指定して値を返します
    ''' </summary>
    Public Function GetText(ByVal _CheckedValue As String) As String
        ' Ignores _CheckedValue and joins the two displayed item texts with a comma.
        Return cmbColorData.Text + "," + cmbMonoData.Text
    End Function

    ''' <summary>
    ''' Colorか否かとColorValueをカンマ区切りにしたものを返します
    ''' </summary>
    Public Function CreateValueList(ByVal _Checked As Boolean, ByVal _MonoValue As String) As String
        ' Unlike the check-text control, the monochrome value is always appended, so (False, "x")
        ' gives "False,x".
        Return CStr(_Checked) + "," + _MonoValue
    End Function

    ''' <summary>
    ''' 値取得
    ''' </summary>
    Public Function GetValue() As String

        Dim result As Boolean = False
        If CStr(cmbColorData.SelectedValue).Equals(AUTOCOLOR) Then
            result = True
        End If
        Return CreateValueList(result, CStr(cmbMonoData.SelectedValue))

    End Function

    Private Sub cmbColorData_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        RaiseEvent DataChanged(Me, e)

    End Sub

    Private Sub cmbMonoData_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        RaiseEvent DataChanged(Me, e)

    End Sub


    ''' <summary>
    ''' コントロールの初期化を行います
    ''' </summary>
    Public Sub InitControl(ByRef objToolTip As ToolTip)

        UserComponent.CComboBox.InitControl(Nothing, cmbColorData, lblColor_Acs, objToolTip)
        UserComponent.CComboBox.InitControl(Nothing, cmbMonoData, lblTitleName_Acs, objToolTip)

        ' Appends a colon unless the label already ends with one, e.g. "Mono" becomes "Mono:"
        ' while "Mono:" stays unchanged.
        If lblTitleName_Acs.Text.Substring(lblTitleName_Acs.Text.Length - 1, 1) <> ":" Then
            lblTitleName_Acs.Text = lblTitleName_Acs.Text + ":"
        End If

    End Sub

End Class
End Namespace
