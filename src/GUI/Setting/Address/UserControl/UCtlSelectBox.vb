Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter

Namespace GUI.Setting.Address.UserControl
''' <summary>
''' The box of a Box destination: either its number, typed or picked from the device's boxes
''' (rdoSelectList_Acs), or its name (rdoInputName_Acs). Only the chosen one is stored.
''' </summary>
Public Class UCtlSelectBox

    ''' <summary>
    ''' myParameterInfo and myDeviceInfo are set only in ObjectToGUI and are read by the select
    ''' button. ObjectToGUI must therefore run before the button is used.
    ''' </summary>
    Private myParameterInfo As CParameterInfo
    Private myDeviceInfo As CDevice
    ''' <summary>
    ''' This value is set in InitControl and passed to FSelectList, so it decides the kind of list
    ''' shown.
    ''' </summary>
    Private myDataType As FSelectList.DataType

#Region "Objectの情報をGUIに移し替える"
    Public Sub ObjectToGUI(ByVal objBoxMode As CBoxMode, ByVal objParameterInfo As CParameterInfo, ByVal objDeviceInfo As CDevice)
        myParameterInfo = objParameterInfo
        myDeviceInfo = objDeviceInfo
        With objBoxMode
            txtBoxID.Text = .BoxID
            txtName.Text = .Name
            ' A name without a number means the box is given by name; otherwise by number.
            If .Name <> "" AndAlso .BoxID = "" Then
                ' BoxID "" with Name "Scan" gives name mode. BoxID "3" with Name "Scan" gives
                ' number mode, and so do two empty fields.
                rdoInputName_Acs.Checked = True
            Else
                rdoSelectList_Acs.Checked = True
            End If
        End With
        ' SetEnabled is called directly because checking a button that is already checked raises
        ' no CheckedChanged.
        SetEnabled()
    End Sub
#End Region

#Region "GUIの情報をObjectに移し替える"
    Public Sub GUIToObject(ByRef objBoxMode As CBoxMode)
        With objBoxMode
            ' The field that was not chosen is cleared, so the stored box has only a number or
            ' only a name. The text of the other box is discarded.
            If rdoSelectList_Acs.Checked Then
                .BoxID = txtBoxID.Text
                .Name = ""
            Else
                .BoxID = ""
                .Name = txtName.Text
            End If
        End With
    End Sub
#End Region

#Region "コントロールの初期化"
    Public Sub InitControl(ByVal objDefine As Define.Objects.Address.Parameter.Abbr.CBoxMode, _
                           ByRef objToolTip As ToolTip, _
                           ByVal enmDataType As FSelectList.DataType, _
                           ByVal objSecurity As Device.AdminSetting.Permanent.CSecurity)
        myDataType = enmDataType
        ' Each text box uses its radio button as its caption instead of a label.
        txtBoxID.InitControl(objDefine.BoxID, UserComponent.PsaInputText.ControlType.Numeric, rdoSelectList_Acs, Nothing, objToolTip)
        txtName.InitControl(objDefine.Name, UserComponent.PsaInputText.ControlType.Normal, rdoInputName_Acs, Nothing, objToolTip)
        UserComponent.CRadioButton.InitControl(rdoSelectList_Acs, objToolTip)
        UserComponent.CRadioButton.InitControl(rdoInputName_Acs, objToolTip)
    End Sub
#End Region

    ''' <summary>
    ''' The number box and the select button follow rdoSelectList_Acs. The name box follows
    ''' rdoInputName_Acs.
    ''' </summary>
    Private Sub SetEnabled()
        txtBoxID.Enabled = rdoSelectList_Acs.Checked
        btnSelect_AcsD.Enabled = rdoSelectList_Acs.Checked
        txtName.Enabled = rdoInputName_Acs.Checked
    End Sub

    ''' <summary>
    ''' Both buttons share this handler, so one switch runs SetEnabled twice. Each run reads the
    ''' current states, so the result is the same.
    ''' </summary>
    Private Sub rdo_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rdoSelectList_Acs.CheckedChanged, rdoInputName_Acs.CheckedChanged
        SetEnabled()
    End Sub

    ''' <summary>
    ''' Lists the device's user boxes and takes the number of the one chosen.
    ''' </summary>
    Private Sub btnSelect_AcsD_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSelect_AcsD.Click
        Dim arlItemList As New ArrayList
        ' Every user box of the device is listed, with its BoxID as the value and its box name as
        ' the display text.
        For Each objBox As Device.Box.CBoxInfo In myDeviceInfo.DeviceData.DeviceBox.UserBoxList
            arlItemList.Add(New v2.Library.Combo.CComboBoxListItem(objBox.BoxID, objBox.ComInf.BoxName))
        Next
        Using objForm As New FSelectList(myParameterInfo, myDataType, arlItemList)
            If objForm.ShowDialog(Me) = DialogResult.OK Then
                ' Only OK replaces the number. On cancel the typed number stays, and Using
                ' disposes the form either way.
                txtBoxID.Text = objForm.SelectedValue
            End If
        End Using
    End Sub

End Class
End Namespace
