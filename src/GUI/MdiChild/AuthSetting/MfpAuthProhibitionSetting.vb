Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AuthSetting.UserControl
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement

Namespace GUI.MdiChild.AuthSetting
    ''' <summary>
    ''' The operation prohibitions (DeviceAdminSetting.PermanentSetting.OperationLevel): one row a
    ''' setting with its value, and a list to change the selected one. A change sets the
    ''' OperationLevel's EditFlag to Edit, or back to None when it equals DeviceDataB02 again.
    ''' </summary>
    Public Class MfpAuthProhibitionSetting
        Inherits AbstractMfpView

        ''' <summary>The settings in row order: the OperationLevel property and its list.</summary>
        Private Shared ReadOnly SETTING_NAMES As String() = {"PriorityJobChangeLock", "DeleteJobLock", "AddressLock", "MagnificationLock", _
                                                            "FromAddressLock2", "OverlayLock", "AuthDataRegisterLock"}

        Friend lblTitle_Acs As New Label()
        Friend WithEvents lstSetting As New ListView()
        Friend pnlDetail As New Panel()
        Friend grpSetting As New GroupBox()
        Friend ctlPriorityJobChangeLock As New UCtlCombo()
        Friend ctlDeleteJobLock As New UCtlCombo()
        Friend ctlAddressLock As New UCtlCombo()
        Friend ctlMagnificationLock As New UCtlCombo()
        Friend ctlFromAddressLock As New UCtlCombo()
        Friend ctlOverlayLock As New UCtlCombo()
        Friend ctlAuthDataRegisterLock As New UCtlCombo()
        Private ToolTip1 As New ToolTip()
        ''' <summary>
        ''' The combos are kept in SETTING_NAMES order, so index i is at once the row in lstSetting,
        ''' the Tag of the combo and the list in lists(i). Adding a setting means extending all
        ''' three in the same place.
        ''' </summary>
        Private myControls As UCtlCombo()

        Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As CDevice, ByVal _ParameterInfo As CParameterInfo)
            MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            myControls = New UCtlCombo() {ctlPriorityJobChangeLock, ctlDeleteJobLock, ctlAddressLock, ctlMagnificationLock, _
                                          ctlFromAddressLock, ctlOverlayLock, ctlAuthDataRegisterLock}
            ' Each item list sits at the same index as its setting in SETTING_NAMES and
            ' myControls, because the loop below joins them by index.
            Dim lists As ArrayList() = {CAuthProhibitionSetting.GetPriorityJobChangeLockItemList(), CAuthProhibitionSetting.GetDeleteJobLockItemList(), _
                                        CAuthProhibitionSetting.GetAddressLockItemList(), CAuthProhibitionSetting.GetMagnificationLockItemList(), _
                                        CAuthProhibitionSetting.GetFromAddressLockItemList(), CAuthProhibitionSetting.GetOverlayLockItemList(), _
                                        CAuthProhibitionSetting.GetAuthDataRegisterLockItemList()}
            lblTitle_Acs.Name = "lblTitle_Acs"
            pnlDetail.Name = "pnlDetail"
            grpSetting.Name = "grpSetting"
            lblTitle_Acs.Dock = DockStyle.Top
            lblTitle_Acs.Height = 24
            lstSetting.Dock = DockStyle.Fill
            lstSetting.View = View.Details
            lstSetting.FullRowSelect = True
            lstSetting.MultiSelect = False
            lstSetting.HideSelection = False
            lstSetting.Columns.Add(CResource.GetResource("ListColumn_Status", "", ""), 65)
            lstSetting.Columns.Add(CResource.GetResource("ColumnName_Item", "", ""), 220)
            lstSetting.Columns.Add(CResource.GetResource("ColumnName_Value", "", ""), 220)
            pnlDetail.Dock = DockStyle.Bottom
            pnlDetail.Height = 220
            grpSetting.Dock = DockStyle.Fill
            pnlDetail.Controls.Add(grpSetting)
            For i As Integer = 0 To myControls.Length - 1
                ' Index 4 is the property "FromAddressLock2", but the control name and the
                ' resource key in DispListView drop the 2. The full property name is used only
                ' with CallByName.
                myControls(i).Name = If(i = 4, "ctlFromAddressLock", "ctl" & SETTING_NAMES(i))
                myControls(i).Dock = DockStyle.Fill
                ' All the combos fill the same group box and overlap, so they start hidden.
                ' lstSetting_SelectedIndexChanged then shows only the combo of the selected row.
                myControls(i).Visible = False
                ' The Tag holds the index, so ctl_DataChanged can find the setting from the sender
                ' alone.
                myControls(i).Tag = i
                myControls(i).InitControl(Nothing, ToolTip1, m_ParameterInfo)
                myControls(i).InitCombo(lists(i))
                grpSetting.Controls.Add(myControls(i))
            Next
            ' WinForms docks the control at index 0 last. lstSetting comes first so that its Fill
            ' takes only the space left by the bottom panel and the top label.
            Me.Controls.AddRange(New Control() {lstSetting, pnlDetail, lblTitle_Acs})
            CFormUtility.SetControlStyle(Me, ToolTip1)
            ObjectToGUI()
        End Sub

        ''' <summary>
        ''' The template was applied to the device data: the rows and lists are filled again from
        ''' _DeviceInfo.
        ''' </summary>
        Public Sub Refresh2Temp(ByVal _DeviceInfo As CDevice)
            ' The combos and their handlers stay in place; only the device reference changes
            ' before the values are loaded again.
            m_DeviceInfo = _DeviceInfo
            ObjectToGUI()
        End Sub

        Private Sub ObjectToGUI()
            ' The combos are loaded from DeviceData, the edited copy. DispListView compares them
            ' with DeviceDataB02. CallByName reads the property whose name is SETTING_NAMES(i).
            Dim objLevel As Object = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.OperationLevel
            For i As Integer = 0 To myControls.Length - 1
                ' The handler is detached while loading, so SetData does not write the value back
                ' or reset the EditFlag. On the first call no handler is attached yet, and
                ' RemoveHandler then does nothing.
                RemoveHandler myControls(i).DataChanged, AddressOf ctl_DataChanged
                myControls(i).SetData(CStr(CallByName(objLevel, SETTING_NAMES(i), CallType.Get)), True)
                AddHandler myControls(i).DataChanged, AddressOf ctl_DataChanged
            Next
            DispListView()
        End Sub

        ''' <summary>One row a setting: whether it differs from the read value, its name and value.</summary>
        Private Sub DispListView()
            Dim objOriginal As Object = m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.OperationLevel
            ' This keeps the selected row across the rebuild, or uses row 0 when none is selected.
            ' For example, after a change in row 3 the list is cleared, row 3 is selected again,
            ' and its combo stays the visible one.
            Dim intSelected As Integer = If(lstSetting.SelectedIndices.Count > 0, lstSetting.SelectedIndices(0), 0)
            lstSetting.BeginUpdate()
            lstSetting.Items.Clear()
            For i As Integer = 0 To myControls.Length - 1
                Dim strStatus As String = ""
                ' The status compares the combo's current value with the read value, not with the
                ' stored property.
                If myControls(i).GetValue() <> CStr(CallByName(objOriginal, SETTING_NAMES(i), CallType.Get)) Then
                    strStatus = CResource.GetResource("EditMode_Update", "", "")
                End If
                Dim item As New ListViewItem(strStatus)
                item.SubItems.Add(CResource.GetResource("ColumnName_" & If(i = 4, "FromAddressLock", SETTING_NAMES(i)), "", ""))
                item.SubItems.Add(myControls(i).GetText())
                lstSetting.Items.Add(item)
            Next
            lstSetting.EndUpdate()
            ' Selecting after EndUpdate raises SelectedIndexChanged, which shows the matching
            ' combo. From the constructor this makes combo 0 visible. There are always seven rows,
            ' so intSelected is in range.
            lstSetting.Items(intSelected).Selected = True
        End Sub

        Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSetting.SelectedIndexChanged
            ' Clearing or changing the selection can raise this event while no row is selected.
            ' Returning here leaves the current combo visible.
            If lstSetting.SelectedIndices.Count = 0 Then Return
            For i As Integer = 0 To myControls.Length - 1
                myControls(i).Visible = (i = lstSetting.SelectedIndices(0))
            Next
        End Sub

        ''' <summary>Stores the changed value and marks the OperationLevel edited or unchanged.</summary>
        Private Sub ctl_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim i As Integer = CInt(DirectCast(sender, Control).Tag)
            With m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting
                ' CallType.Let sets the OperationLevel property named by SETTING_NAMES(i) to the
                ' combo's value.
                CallByName(.OperationLevel, SETTING_NAMES(i), CallType.Let, myControls(i).GetValue())
                ' The flag is reset before the comparison. A setting changed back to its read
                ' value then leaves OperationLevel at None, and it becomes Edit only while it
                ' still differs from DeviceDataB02.
                .OperationLevel.EditFlag = CEnumDefine.EEditFlag.None
                If Not .OperationLevel.Equals(m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.OperationLevel) Then
                    .OperationLevel.EditFlag = CEnumDefine.EEditFlag.Edit
                End If
            End With
            ' The tree is updated from the new data first, then the rows are redrawn so the status
            ' column shows the new difference.
            m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False)
            DispListView()
        End Sub

    End Class
End Namespace
