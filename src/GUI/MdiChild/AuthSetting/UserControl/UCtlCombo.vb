Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace GUI.MdiChild.AuthSetting.UserControl
''' <summary>
''' One choice from a list, with help text. The list holds CComboBoxListItem values (InitCombo).
''' While the control is disabled, GetData and GetValue give back the value last passed to SetData,
''' and GetText gives the no-setting message.
''' </summary>
Public Class UCtlCombo
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Raised for every SelectedValueChanged of the list, with this control as sender. A selection
    ''' that SetData makes raises it too, not only a pick by the user.
    ''' </summary>
    Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    Friend lblTitle_Acs As New Label()
    Friend WithEvents cmbData As New ComboBox()
    Friend lblDetail As New TextBox()

    ''' <summary>
    ''' Filled only by InitControl. GetText reads it while the control is disabled, so InitControl
    ''' must run before GetText can be called on a disabled control.
    ''' </summary>
    Private myParameterInfo As CParameterInfo
    ''' <summary>
    ''' Holds the value from the latest SetData. GetValue falls back to it while the control is
    ''' disabled or while the list has nothing selected.
    ''' </summary>
    Private myOriginalValue As String = ""

    Public Sub New()
        lblTitle_Acs.Name = "lblTitle_Acs"
        cmbData.Name = "cmbData"
        lblDetail.Name = "lblDetail"
        lblTitle_Acs.SetBounds(16, 12, 200, 20)
        cmbData.SetBounds(220, 9, 260, 20)
        ' The user can only pick existing items and cannot type, so SelectedValue is either one of
        ' the list's values or Nothing.
        cmbData.DropDownStyle = ComboBoxStyle.DropDownList
        cmbData.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        lblDetail.SetBounds(16, 48, 464, 140)
        lblDetail.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        lblDetail.Multiline = True
        lblDetail.ReadOnly = True
        lblDetail.BorderStyle = BorderStyle.None
        lblDetail.BackColor = SystemColors.Control
        ' Only lblDetail is anchored on all four sides, so it grows with the control while the
        ' title and the list keep their size.
        Me.Controls.AddRange(New Control() {lblTitle_Acs, cmbData, lblDetail})
        Me.Size = New Size(496, 204)
    End Sub

    ''' <summary>タイトル</summary>
    Public Property TitleText() As String
        Get
            Return lblTitle_Acs.Text
        End Get
        Set(ByVal value As String)
            lblTitle_Acs.Text = value
        End Set
    End Property

    ''' <summary>説明文</summary>
    Public Property HelpText() As String
        Get
            Return lblDetail.Text
        End Get
        Set(ByVal value As String)
            lblDetail.Text = value
        End Set
    End Property

    ''' <summary>初期化</summary>
    Public Sub InitControl(ByVal objDefineItem As CDefineItem, ByRef objToolTip As ToolTip, ByVal objParameterInfo As CParameterInfo)
        ' Kept only for GetText's no-setting message. CComboBox gets the define item, the list,
        ' its title label and the tooltip.
        myParameterInfo = objParameterInfo
        CComboBox.InitControl(objDefineItem, cmbData, lblTitle_Acs, objToolTip)
    End Sub

    ''' <summary>選択肢の設定</summary>
    Public Sub InitCombo(ByVal aryItemList As ArrayList)
        CFormUtility.SetComboBoxItem(cmbData, aryItemList)
    End Sub

    ''' <summary>値の設定（選択肢の値で選ぶ）</summary>
    Public Sub SetData(ByVal _Value As String, ByVal _Enabled As Boolean)
        ' Enabled is set before the selection, so handlers of the DataChanged that the selection
        ' raises read GetValue and GetText under the new state.
        Me.Enabled = _Enabled
        ' The item is picked by its value, not by its shown text. If this leaves nothing selected,
        ' GetValue returns the stored value instead.
        cmbData.SelectedValue = _Value
        myOriginalValue = _Value
    End Sub

    ''' <summary>
    ''' Same result as GetValue, handed back through the ByRef argument.
    ''' </summary>
    Public Sub GetData(ByRef _Value As String)
        _Value = GetValue()
    End Sub

    ''' <summary>内部保存形式による出力</summary>
    Public Function GetValue() As String
        ' The stored value is returned in two cases. For example, after SetData("2", False),
        ' GetValue gives "2" whatever the list holds, and it also gives "2" while enabled if
        ' nothing is selected.
        If Me.Enabled AndAlso cmbData.SelectedValue IsNot Nothing Then
            Return CStr(cmbData.SelectedValue)
        End If
        Return myOriginalValue
    End Function

    ''' <summary>表示文字列</summary>
    Public Function GetText() As String
        ' While enabled, this returns the shown item text rather than the stored value, so it can
        ' differ from GetValue.
        If Me.Enabled Then
            Return cmbData.Text
        End If
        Return myParameterInfo.GetNoSettingMessage
    End Function

    Private Sub cmbData_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbData.SelectedValueChanged
        RaiseEvent DataChanged(Me, e)
    End Sub
End Class
End Namespace
