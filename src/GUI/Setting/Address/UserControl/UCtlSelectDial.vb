Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter

Namespace GUI.Setting.Address.UserControl
''' <summary>
''' The speed dial a program key sends to: its number, typed or picked from the registered speed
''' dials.
''' </summary>
Public Class UCtlSelectDial

    ''' <summary>
    ''' These fields are set only by ObjectToGUI and read by the select button, so ObjectToGUI must
    ''' run first.
    ''' </summary>
    Private myParameterInfo As CParameterInfo
    Private myDeviceInfo As CDevice

    Public Sub ObjectToGUI(ByVal objAddressInfo As CAddressInfo, ByVal objParameterInfo As CParameterInfo, ByVal objDeviceInfo As CDevice)
        myParameterInfo = objParameterInfo
        myDeviceInfo = objDeviceInfo
        ' Only the speed-dial number is kept in the control. Names appear only in the pick list.
        txtAbbrNo.Text = objAddressInfo.AbbrNo
    End Sub

    Public Sub GUIToObject(ByRef objAddressInfo As CAddressInfo)
        objAddressInfo.AbbrNo = txtAbbrNo.Text
    End Sub

    Public Sub InitControl()
        ' There is no definition item and no required-field label here, and a new ToolTip is
        ' created for this box alone.
        txtAbbrNo.InitControl(Nothing, UserComponent.PsaInputText.ControlType.Numeric, lblAbbrNo_Acs, Nothing, New ToolTip)
    End Sub

    Private Sub btnSelect_AcsD_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSelect_AcsD.Click
        Dim arlItemList As New ArrayList
        For Each objAbbr As Device.Address.CAbbr In myDeviceInfo.DeviceData.Address.AbbrCollection
            ' Only registered speed dials are offered. Each is listed by number, with its name as
            ' the display text.
            If objAbbr.IsEntry Then
                arlItemList.Add(New v2.Library.Combo.CComboBoxListItem(objAbbr.AbbrNo, objAbbr.Name))
            End If
        Next
        Using objForm As New FSelectList(myParameterInfo, FSelectList.DataType.SelectAbbr, arlItemList)
            If objForm.ShowDialog(Me) = DialogResult.OK Then
                ' Only OK replaces the number. A cancel leaves the typed text as it was.
                txtAbbrNo.Text = objForm.SelectedValue
            End If
        End Using
    End Sub

End Class
End Namespace
