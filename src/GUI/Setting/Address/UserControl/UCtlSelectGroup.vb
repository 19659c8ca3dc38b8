Imports DRADEVIO.bt.psa.v4.DataObjectV511s

Namespace GUI.Setting.Address.UserControl
''' <summary>
''' The group a program key sends to: its number, typed or picked from the registered groups.
''' </summary>
Public Class UCtlSelectGroup

    ''' <summary>
    ''' These fields are set only by ObjectToGUI and read by the select button, so ObjectToGUI must
    ''' run first.
    ''' </summary>
    Private myParameterInfo As CParameterInfo
    Private myDeviceInfo As CDevice

    Public Sub ObjectToGUI(ByVal strGroupAbbrNo As String, ByVal objParameterInfo As CParameterInfo, ByVal objDeviceInfo As CDevice)
        myParameterInfo = objParameterInfo
        myDeviceInfo = objDeviceInfo
        txtGroupAbbrNo.Text = strGroupAbbrNo
    End Sub

    ''' <summary>
    ''' The group number is returned through the ByRef string as typed, with no check here.
    ''' </summary>
    Public Sub GUIToObject(ByRef strGroupAbbrNo As String)
        strGroupAbbrNo = txtGroupAbbrNo.Text
    End Sub

    Public Sub InitControl()
        ' There is no definition item and no required-field label here, and a new ToolTip is
        ' created for this box alone.
        txtGroupAbbrNo.InitControl(Nothing, UserComponent.PsaInputText.ControlType.Numeric, lblGroupAbbrNo_Acs, Nothing, New ToolTip)
    End Sub

    Private Sub btnSelect_AcsD_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSelect_AcsD.Click
        Dim arlItemList As New ArrayList
        For Each objGroup As Device.Address.CGroupAbbr In myDeviceInfo.DeviceData.Address.GroupAbbrCollection
            ' Only registered groups are offered. Each is listed by group number, with its name as
            ' the display text.
            If objGroup.IsEntry Then
                arlItemList.Add(New v2.Library.Combo.CComboBoxListItem(objGroup.GroupAbbrNo, objGroup.Name))
            End If
        Next
        Using objForm As New FSelectList(myParameterInfo, FSelectList.DataType.SelectGroup, arlItemList)
            If objForm.ShowDialog(Me) = DialogResult.OK Then
                ' Only OK replaces the number. A cancel leaves the typed text as it was.
                txtGroupAbbrNo.Text = objForm.SelectedValue
            End If
        End Using
    End Sub

End Class
End Namespace
