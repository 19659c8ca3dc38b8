Namespace GUI.Setting.Address.UserControl
''' <summary>
''' Automatic page copy (book copy of type "Divide") with its binding side. DataChanged is raised
''' on every change.
''' </summary>
Public Class UCtlDetailPageCopy

    ''' <summary>
    ''' DataChanged is raised both by the check box and by the bind combo.
    ''' </summary>
    Public Event DataChanged(ByVal sender As Object, ByVal e As EventArgs)

    ' パラメータ情報クラス
    Private myParameterInfo As CParameterInfo

    Public Property CheckBoxText() As String
        Get
            Return chkSetting_Acs.Text
        End Get
        Set(ByVal Value As String)
            chkSetting_Acs.Text = Value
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

    ''' <summary>
    ''' Off gives "False"; on gives "True,type,bind".
    ''' </summary>
    Public Function CreateValueList(ByVal _Enable As Boolean, ByVal _BookCopyType As String, ByVal _Bind As String) As String
        ' CreateValueList(True, "Divide", "LeftBind") gives "True,Divide,LeftBind". With _Enable
        ' False it gives "False", and the type and bind are dropped.
        If _Enable Then
            Return CStr(_Enable) & "," & _BookCopyType & "," & _Bind
        Else
            Return CStr(_Enable)
        End If
    End Function

    Public Function GetValue() As String
        ' The book copy type is always "Divide". The bind is the combo's SelectedValue, which is
        ' the key ("LeftBind" or "RightBind") set in InitControl, not its display name.
        Return CreateValueList(chkSetting_Acs.Checked, "Divide", CStr(cmbBind.SelectedValue))
    End Function

    Public Function GetText(ByVal _UnCheckedValue As String) As String
        If chkSetting_Acs.Checked Then
            ' When checked, GetText returns the display name of the selected bind key. When
            ' unchecked, it returns the caller's text.
            Return myParameterInfo.GetPageCopyBindName(CStr(cmbBind.SelectedValue))
        Else
            Return _UnCheckedValue
        End If
    End Function

    ''' <summary>
    ''' コントロールの初期化
    ''' </summary>
    Public Sub InitControl(ByRef objToolTip As ToolTip, ByVal objParameterInfo As CParameterInfo)
        myParameterInfo = objParameterInfo
        GUI.UserComponent.CCheckBox.InitControl(chkSetting_Acs, objToolTip)

        Dim arlItemList As New ArrayList
        ' Each item pairs the stored key with its display name, so GetValue and GetText read the
        ' same selection in two forms.
        arlItemList.Add(New v2.Library.Combo.CComboBoxListItem("LeftBind", myParameterInfo.GetPageCopyBindName("LeftBind")))
        arlItemList.Add(New v2.Library.Combo.CComboBoxListItem("RightBind", myParameterInfo.GetPageCopyBindName("RightBind")))
        Library.CFormUtility.SetComboBoxItem(cmbBind, arlItemList)
        ' The handler is attached after the list is filled, so filling the combo raises no
        ' DataChanged.
        AddHandler cmbBind.SelectedValueChanged, AddressOf cmbBind_SelectedValueChanged
        ' The combo starts enabled only if the box is already checked. From then on
        ' chkSetting_Acs_CheckedChanged keeps the two in step.
        cmbBind.Enabled = chkSetting_Acs.Checked
    End Sub

    Private Sub chkSetting_Acs_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkSetting_Acs.CheckedChanged
        ' The combo is enabled before DataChanged is raised, so listeners see the new enabled
        ' state.
        cmbBind.Enabled = chkSetting_Acs.Checked
        RaiseEvent DataChanged(Me, e)
    End Sub

    Private Sub cmbBind_SelectedValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        RaiseEvent DataChanged(Me, e)
    End Sub

End Class
End Namespace
