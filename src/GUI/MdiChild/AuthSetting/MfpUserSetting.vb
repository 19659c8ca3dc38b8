Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement

Namespace GUI.MdiChild.AuthSetting
    ''' <summary>
    ''' The users of the device: a list with add, edit, delete, copy, paste, list columns, bulk
    ''' upper limits and counter clearing. Every change goes into
    ''' DeviceData.Authentication.UserCollection, and CUser.AllValidator then sets each user's
    ''' EditFlag against DeviceDataB02: new users NORMAL, unchanged REFER, changed CHANGE, refused
    ''' ERROR; a deleted user keeps DELETE. Each row's Tag is the user's index in the collection.
    ''' </summary>
    Public Class MfpUserSetting
        Inherits AbstractMfpView

        ''' <summary>
        ''' The controls are created in code here; the constructor sets their names, bounds and
        ''' docking and adds them to the view.
        ''' </summary>
        Friend pnlTitle As New Panel()
        Friend lblTitleUser As New Label()
        Friend lblUserItemCount As New Label()
        ''' <summary>
        ''' WithEvents lets the DoubleClick and SelectedIndexChanged handlers below keep the buttons
        ''' in step with the selection.
        ''' </summary>
        Friend WithEvents lstUser As New ListView()
        Friend pnlButton As New Panel()
        Friend WithEvents btnAdd_AcsD As New Button()
        Friend WithEvents btnEdit_AcsD As New Button()
        Friend WithEvents btnDelete_Acs As New Button()
        Friend WithEvents btnListColumnSetting_AcsD As New Button()
        Private ToolTip1 As New ToolTip()

        ''' <summary>
        ''' This is created in the constructor from the message box title, so it exists only after
        ''' the base constructor has filled m_ParameterInfo.
        ''' </summary>
        Private myMessageBox As CMessageBox

        Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As CDevice, ByVal _ParameterInfo As CParameterInfo)
            ' The base constructor must run first, because m_ParameterInfo and m_DeviceInfo are
            ' read later in this constructor and by DispListView.
            MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            pnlTitle.Name = "pnlTitle"
            lblTitleUser.Name = "lblTitleUser"
            lblUserItemCount.Name = "lblUserItemCount"
            pnlButton.Name = "pnlButton"
            btnAdd_AcsD.Name = "btnAdd_AcsD"
            btnEdit_AcsD.Name = "btnEdit_AcsD"
            btnDelete_Acs.Name = "btnDelete_Acs"
            btnListColumnSetting_AcsD.Name = "btnListColumnSetting_AcsD"
            pnlTitle.Dock = DockStyle.Top
            pnlTitle.Height = 28
            lblTitleUser.SetBounds(8, 6, 300, 18)
            lblUserItemCount.SetBounds(320, 6, 200, 18)
            pnlTitle.Controls.AddRange(New Control() {lblTitleUser, lblUserItemCount})
            pnlButton.Dock = DockStyle.Bottom
            pnlButton.Height = 36
            ' The buttons sit left to right, 126 pixels apart (120 wide plus a 6 pixel gap), so
            ' their left edges are at 8, 134, 260 and 386.
            Dim x As Integer = 8
            For Each btn As Button In New Button() {btnAdd_AcsD, btnEdit_AcsD, btnDelete_Acs, btnListColumnSetting_AcsD}
                btn.SetBounds(x, 6, 120, 24)
                x += 126
                pnlButton.Controls.Add(btn)
            Next
            lstUser.Dock = DockStyle.Fill
            lstUser.View = View.Details
            lstUser.FullRowSelect = True
            lstUser.HideSelection = False
            ' WinForms docks children from the last added to the first. pnlTitle takes the top and
            ' pnlButton the bottom, and then lstUser fills what is left between them.
            Me.Controls.AddRange(New Control() {lstUser, pnlButton, pnlTitle})

            myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)
            ' The style is applied after every child control has been added, and the list is
            ' filled last, once the message box and the layout exist.
            CFormUtility.SetControlStyle(Me, ToolTip1)
            DispListView()
        End Sub

#Region "一覧表示"

        ''' <summary>
        ''' Rebuilds the list from the user collection: registered, deleted and refused users, with
        ''' the columns of CParameterInfo.UserListColumn that are visible.
        ''' </summary>
        Public Sub DispListView()
            ' These column definitions are the same object that the column setting dialog edits,
            ' so a redraw picks up its changes.
            Dim objColumns As MainControl.CListView.CListColumnCollection = m_ParameterInfo.UserListColumn
            ' Redrawing is suspended until EndUpdate, so adding many rows does not repaint the
            ' list once per row.
            lstUser.BeginUpdate()
            CUser.ResetListColumns(objColumns, lstUser)
            With m_DeviceInfo.DeviceData.Authentication.UserCollection
                For intIndex As Integer = 0 To .Count - 1
                    Dim objUserInfo As CUserInfo = .Item(intIndex)
                    ' Users that are not registered, deleted or refused get no row. intIndex still
                    ' counts them, so each Tag stays the user's position in the collection rather
                    ' than the row number.
                    If Not (objUserInfo.IsEntry OrElse objUserInfo.IsDeleted OrElse objUserInfo.IsError) Then Continue For
                    Dim item As ListViewItem = Nothing
                    ' The first visible column becomes the item's own text and each later visible
                    ' column becomes a subitem. This keeps the cells in the order of the visible
                    ' columns.
                    For i As Integer = 0 To objColumns.Count - 1
                        If Not objColumns(i).ColumnVisible Then Continue For
                        Dim strText As String = GetSubItemText(objUserInfo, objColumns(i).ItemNo)
                        If item Is Nothing Then
                            item = New ListViewItem(strText)
                        Else
                            item.SubItems.Add(strText)
                        End If
                    Next
                    ' When no column is visible, an empty row is still added so that the user can
                    ' be selected and carries its index.
                    If item Is Nothing Then item = New ListViewItem("")
                    ' SelectedIndexes reads this Tag back. Removing a user shifts later indexes,
                    ' which is why every change ends with a full redraw.
                    item.Tag = intIndex
                    lstUser.Items.Add(item)
                Next
            End With
            lstUser.EndUpdate()

            Dim intMax, intEntry, intEmpty, intError As Integer
            ' DataCount fills the four counts through its arguments. The label shows registered
            ' users over the device maximum, for example "12 / 100".
            CUser.DataCount(m_DeviceInfo.DeviceData.Authentication, intMax, intEntry, intEmpty, intError)
            lblUserItemCount.Text = intEntry & " / " & intMax
            ' Rebuilding the rows can change the selection, so the buttons and menu items are
            ' evaluated again.
            SetButtonsEnabled()
        End Sub

        ''' <summary>The text of one column (CUser.SUBITEM_*) for a user.</summary>
        Private Function GetSubItemText(ByVal objUserInfo As CUserInfo, ByVal intItemNo As Integer) As String
            With objUserInfo.AuthUserSetting
                Select Case intItemNo
                    Case CUser.SUBITEM_EDIT_MODE
                        Return GetEditMode(objUserInfo.EditFlag)
                    Case CUser.SUBITEM_NAME
                        Return .UserName
                    Case CUser.SUBITEM_ADDRESS
                        Return .Address
                    Case CUser.SUBITEM_PRINT_ENABLED
                        Return m_ParameterInfo.GetUserPrintEnabled(objUserInfo.AuthUserSetting)
                    Case CUser.SUBITEM_ENABLED_COLOR_PRINT
                        Return m_ParameterInfo.GetFuncCombEnabled(.ColorPrint.Print)
                    Case CUser.SUBITEM_ENABLED_BW_PRINT
                        Return m_ParameterInfo.GetFuncCombEnabled(.BwPrint.Print)
                    Case CUser.SUBITEM_ENABLED_BW_SEND
                        Return m_ParameterInfo.GetFuncCombEnabled(.ColorSend.Send)
                    Case CUser.SUBITEM_ENABLED_COPY
                        Return m_ParameterInfo.GetFunctionEnabled(.FunctionLimit.IsEnableCopy)
                    Case CUser.SUBITEM_ENABLED_SCAN
                        Return m_ParameterInfo.GetFunctionEnabled(.FunctionLimit.IsEnableScan)
                    Case CUser.SUBITEM_ENABLED_FAX
                        Return m_ParameterInfo.GetFunctionEnabled(.FunctionLimit.IsEnableFaxSend)
                    Case CUser.SUBITEM_ENABLED_BOX
                        Return m_ParameterInfo.GetFunctionEnabled(.FunctionLimit.IsEnableBox)
                    Case CUser.SUBITEM_ENABLED_PRINT
                        Return m_ParameterInfo.GetFunctionEnabled(.FunctionLimit.IsEnablePrint)
                    Case CUser.SUBITEM_ENABLED_PRINT_SEND
                        Return m_ParameterInfo.GetFunctionEnabled(.FunctionLimit.IsEnablePrintSend)
                    Case CUser.SUBITEM_SCANTOUSB_LIMIT_MANAGE
                        Return m_ParameterInfo.GetFunctionEnabled(.FunctionLimit.IsEnableScanToUsb)
                    Case CUser.SUBITEM_ADDRESSMANUALINPUT_MANAGE
                        Return m_ParameterInfo.GetFunctionEnabled(.FunctionLimit.IsEnableAddressManualInput)
                    Case CUser.SUBITEM_TOTAL_LIMIT
                        Return m_ParameterInfo.GetBoxLimit(.TotalPrint.IsLimitOn, .TotalPrint.Limit)
                    Case CUser.SUBITEM_COLOR_LIMIT_MANAGE
                        Return m_ParameterInfo.GetBoxLimit(.ColorPrint.IsLimitOn, .ColorPrint.Limit)
                    Case CUser.SUBITEM_BW_LIMIT_MANAGE
                        Return m_ParameterInfo.GetBoxLimit(.BwPrint.IsLimitOn, .BwPrint.Limit)
                    Case CUser.SUBITEM_BOX_LIMIT_MANAGE
                        Return m_ParameterInfo.GetBoxLimit(.BoxNumberLimit.IsLimitOn, .BoxNumberLimit.Limit)
                End Select
            End With
            ' A column number with no case above shows an empty cell.
            Return ""
        End Function

        ''' <summary>The status column: added, updated, deleted or refused; unchanged users show nothing.</summary>
        Friend Shared Function GetEditMode(ByVal enmEditFlag As CEnumDefine.EEditFlag) As String
            ' REFER, the flag for an unchanged user, has no case and falls through to the empty
            ' string. DUPLICATE has its own text besides the four listed above.
            Select Case enmEditFlag
                Case CEnumDefine.EEditFlag.NORMAL
                    ' Each label is looked up from the resources by key.
                    Return CResource.GetResource("EditMode_Add", "", "")
                Case CEnumDefine.EEditFlag.CHANGE
                    Return CResource.GetResource("EditMode_Update", "", "")
                Case CEnumDefine.EEditFlag.DELETE
                    Return CResource.GetResource("EditMode_Delete", "", "")
                Case CEnumDefine.EEditFlag.DUPLICATE
                    Return CResource.GetResource("EditMode_Duplicate", "", "")
                Case CEnumDefine.EEditFlag.ERROR
                    Return CResource.GetResource("EditMode_Error", "", "")
            End Select
            Return ""
        End Function

        ''' <summary>The collection indexes of the selected rows.</summary>
        Private Function SelectedIndexes() As List(Of Integer)
            Dim indexes As New List(Of Integer)
            ' Rows are added in ascending collection order, so these indexes come back in
            ' ascending order as well.
            For Each item As ListViewItem In lstUser.SelectedItems
                indexes.Add(CInt(item.Tag))
            Next
            Return indexes
        End Function

        ''' <summary>
        ''' Edit needs one user that is not deleted; delete and copy need a selected user that is
        ''' not deleted. The window's menu items follow the buttons.
        ''' </summary>
        Public Sub SetButtonsEnabled()
            ' This counts the selected users that are not marked DELETE. Deleted users stay in the
            ' list, but they cannot be edited, deleted again or copied.
            Dim intLiving As Integer = 0
            For Each intIndex As Integer In SelectedIndexes()
                If Not m_DeviceInfo.DeviceData.Authentication.UserCollection(intIndex).IsDeleted Then intLiving += 1
            Next
            ' Edit needs exactly one selected row, and that row must be living. For example, two
            ' selected rows with one of them deleted give a count of 2 and a living count of 1, so
            ' Edit stays off.
            btnEdit_AcsD.Enabled = (lstUser.SelectedItems.Count = 1 AndAlso intLiving = 1)
            btnDelete_Acs.Enabled = intLiving > 0
            ' The window may not be set, so the menu items are only updated when it exists. The
            ' Add button is not handled here; capacity is checked when it is clicked.
            If m_ParameterInfo.FDeviceView IsNot Nothing Then
                With m_ParameterInfo.FDeviceView
                    .mnuEditModify.Enabled = btnEdit_AcsD.Enabled
                    .mnuEditRemove.Enabled = btnDelete_Acs.Enabled
                    ' Copy follows the same rule as Delete, matching CopyProcess, which skips
                    ' deleted users.
                    .mnuEditCopy.Enabled = intLiving > 0
                End With
            End If
        End Sub

        ''' <summary>
        ''' Sets every user's EditFlag against the read data, refreshes the tree and the list.
        ''' </summary>
        Private Sub ValidateAndDisplay()
            With m_DeviceInfo
                ' The validator compares the working collection with the read collection of
                ' DeviceDataB02. It must run before the tree and the list are refreshed so that
                ' they show the new flags.
                CUser.AllValidator(.DeviceData.Authentication.AuthSetting, _
                                   .DeviceData.DeviceAdminSetting.PermanentSetting.Security, _
                                   .DeviceData.Authentication.TrackCollection, _
                                   CUser.IsVisibleTrackSetting(m_DeviceInfo), _
                                   .DeviceData.Authentication.UserCollection, _
                                   .DeviceDataB02.Authentication.UserCollection, _
                                   .DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting)
            End With
            m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False)
            DispListView()
        End Sub

#End Region

#Region "追加・編集・削除"

        ''' <summary>
        ''' Opens the edit dialog on a copy of the user at intIndex (a new user when intIndex is past
        ''' the end); on OK the copy takes the user's place.
        ''' </summary>
        Private Function EditUser(ByVal objUserInfo As CUserInfo, ByVal intIndex As Integer) As Boolean
            ' For a new user (its index is at or past the end of the read collection), the user
            ' itself serves as the original. Otherwise the read user at the same position does.
            ' Positions line up because added and pasted users are only appended and only added
            ' users are removed.
            Dim objOriginal As CUserInfo = objUserInfo
            If intIndex < m_DeviceInfo.DeviceDataB02.Authentication.UserCollection.Count Then
                objOriginal = m_DeviceInfo.DeviceDataB02.Authentication.UserCollection(intIndex)
            End If
            Using frm As New Setting.Authentication.User.FEdit(m_ParameterInfo, m_DeviceInfo, True)
                ' The dialog works on a copy, so Cancel leaves the collection as it was.
                frm.EditUserInfo = objUserInfo.Copy()
                frm.OriginalUserInfo = objOriginal
                frm.TrackInfoCollection = m_DeviceInfo.DeviceData.Authentication.TrackCollection
                frm.ListIndex = intIndex
                ' The user's box count is taken from the read box list, matched by user name and
                ' server name.
                frm.UserBoxCount = CUser.GetUserBoxCount(objUserInfo.AuthUserSetting.UserName, objUserInfo.AuthUserSetting.ServerName, _
                                                         m_DeviceInfo.DeviceDataB02.DeviceBox.UserBoxList, m_ParameterInfo.IsAuthTypeServer(m_DeviceInfo))
                ' Returning here still disposes the dialog through Using.
                If frm.ShowDialog() <> DialogResult.OK Then Return False
                With m_DeviceInfo.DeviceData.Authentication.UserCollection
                    ' An index inside the collection replaces that user. The Add button passes
                    ' Count, so a new user is appended.
                    If intIndex < .Count Then
                        .Item(intIndex) = frm.EditUserInfo
                    Else
                        .Add(frm.EditUserInfo)
                    End If
                End With
            End Using
            Return True
        End Function

        ''' <summary>A new user, when the device has room for one.</summary>
        Private Sub btnAdd_AcsD_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd_AcsD.Click
            ' When the device has no free entry, no dialog opens.
            If CUser.GetEmptyCount(m_DeviceInfo.DeviceData.Authentication) <= 0 Then
                myMessageBox.ShowErrorMsg("Message_Limit_Over")
                Return
            End If
            Dim objUserInfo As New CUserInfo()
            ' The user is flagged NORMAL from the start, like pasted users.
            objUserInfo.EditFlag = CEnumDefine.EEditFlag.NORMAL
            CUser.InitReferGroupList(objUserInfo)
            ' Passing the current Count makes EditUser append the user.
            If EditUser(objUserInfo, m_DeviceInfo.DeviceData.Authentication.UserCollection.Count) Then ValidateAndDisplay()
        End Sub

        Private Sub btnEdit_AcsD_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEdit_AcsD.Click
            ' The first selected index is taken. The button is only enabled for a single living
            ' user.
            Dim intIndex As Integer = SelectedIndexes()(0)
            If EditUser(m_DeviceInfo.DeviceData.Authentication.UserCollection(intIndex), intIndex) Then ValidateAndDisplay()
        End Sub

        Private Sub lstUser_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstUser.DoubleClick
            ' PerformClick does nothing while the button is disabled. A double-click on a deleted
            ' row or on a multiple selection therefore opens nothing.
            btnEdit_AcsD.PerformClick()
        End Sub

        Private Sub lstUser_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstUser.SelectedIndexChanged
            SetButtonsEnabled()
        End Sub

        ''' <summary>
        ''' The selected users are marked DELETE; a user added since the data was read is simply
        ''' removed.
        ''' </summary>
        Private Sub btnDelete_Acs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete_Acs.Click
            ' Nothing changes unless the user confirms.
            If myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem") <> DialogResult.Yes Then Return
            Dim indexes As List(Of Integer) = SelectedIndexes()
            ' Indexes are handled from the highest down, so RemoveAt does not shift an index that
            ' is still waiting. For example, with 2 read users and rows 3 and 5 selected, 5 is
            ' removed before 3.
            indexes.Sort()
            indexes.Reverse()
            With m_DeviceInfo.DeviceData.Authentication.UserCollection
                For Each intIndex As Integer In indexes
                    ' An index at or past the count of read users means the user was added here
                    ' and does not exist on the device, so it is removed outright.
                    If intIndex >= m_DeviceInfo.DeviceDataB02.Authentication.UserCollection.Count Then
                        .RemoveAt(intIndex)
                    Else
                        ' A read user stays in the collection, and in the list, with its DELETE
                        ' flag.
                        .Item(intIndex).EditFlag = CEnumDefine.EEditFlag.DELETE
                    End If
                Next
            End With
            ValidateAndDisplay()
        End Sub

        ''' <summary>Shows or hides list columns (FListColumnSetting) and redraws the list.</summary>
        Private Sub btnListColumnSetting_AcsD_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnListColumnSetting_AcsD.Click
            ' The list is only redrawn when Execute returns True.
            If Common.FListColumnSetting.Execute(Me.FindForm(), m_ParameterInfo.UserListColumn) Then DispListView()
        End Sub

#End Region

#Region "コピー・貼り付け"

        ''' <summary>Puts copies of the selected, not deleted users on the clipboard.</summary>
        Public Sub CopyProcess()
            Dim objCopy As New CUserInfoCollection()
            For Each intIndex As Integer In SelectedIndexes()
                With m_DeviceInfo.DeviceData.Authentication.UserCollection(intIndex)
                    ' Copies are placed on the clipboard, so later edits here do not change the
                    ' clipboard contents.
                    If Not .IsDeleted Then objCopy.Add(.Copy())
                End With
            Next
            ' When nothing is copied, the clipboard is left as it was. FDeviceView is used here
            ' without the Nothing check that SetButtonsEnabled makes.
            If objCopy.Count > 0 Then m_ParameterInfo.FDeviceView.ClipBoardCopyUser(objCopy)
        End Sub

        ''' <summary>
        ''' Adds the clipboard's users that this device can take (CUser.GetPasteEnableData leaves out
        ''' duplicates), as long as there is room.
        ''' </summary>
        Public Sub PasteProcess()
            Dim objPaste As CUserInfoCollection
            With m_ParameterInfo.FDeviceView
                Dim objClip As CUserInfoCollection = .ClipBoardPasteUser()
                ' An empty clipboard returns before any validation or redraw.
                If objClip.Count = 0 Then Return
                ' The filtering is given the management info of the device the users were copied
                ' from as well as this device's data.
                objPaste = CUser.GetPasteEnableData(.ClipBoardDeviceManagementInfo(), objClip, m_DeviceInfo, m_DeviceManagementInfo)
            End With
            For Each objUserInfo As CUserInfo In objPaste
                ' Free room is checked again before each user. When the device is full, the loop
                ' stops with a message, and the users already added are kept and validated.
                If CUser.GetEmptyCount(m_DeviceInfo.DeviceData.Authentication) <= 0 Then
                    myMessageBox.ShowErrorMsg("Message_Limit_Over")
                    Exit For
                End If
                ' Each pasted user becomes a new user, whatever flag it had in the source.
                objUserInfo.EditFlag = CEnumDefine.EEditFlag.NORMAL
                ' Pasted users are appended, which keeps the read users at their positions.
                m_DeviceInfo.DeviceData.Authentication.UserCollection.Add(objUserInfo)
            Next
            ValidateAndDisplay()
        End Sub

#End Region

#Region "上限値・カウンタクリア"

        ''' <summary>
        ''' Bulk upper limits (FCounterLimit) for the selected or all users; each changed user then
        ''' goes through the validation like an edit.
        ''' </summary>
        Public Sub CounterLimitSettingProcess()
            ' The dialog is given the validator definition for user settings and the number of
            ' selected rows.
            Using frm As New Setting.Authentication.User.FCounterLimit(m_ParameterInfo, Define.Validater.DefAuth_AuthUserSetting, lstUser.SelectedItems.Count)
                If frm.ShowDialog(Me.FindForm()) <> DialogResult.OK Then Return
                ' Each target user is changed in place, together with the UserAndTrack setting of
                ' the authentication settings.
                For Each intIndex As Integer In TargetIndexes(frm.Result.Target)
                    frm.Result.UpdateLimitSettingUser(m_DeviceInfo.DeviceData.Authentication.UserCollection(intIndex), m_DeviceInfo.DeviceData.Authentication.AuthSetting.UserAndTrack)
                Next
            End Using
            ' Validation runs only after OK, because Cancel returns inside the Using block.
            ValidateAndDisplay()
        End Sub

        ''' <summary>Marks the selected or all users' counters to be cleared at the next write.</summary>
        Public Sub ClearCounterProcess()
            Using frm As New Setting.Authentication.User.FCounterClear(m_ParameterInfo, lstUser.SelectedItems.Count)
                If frm.ShowDialog(Me.FindForm()) <> DialogResult.OK Then Return
                ' A new result object is used here only to mark each user's counters for clearing.
                Dim objResult As New Setting.Authentication.CResultCounterLimitSetting()
                For Each intIndex As Integer In TargetIndexes(frm.Target)
                    objResult.UpdateCounterClearSettingUser(m_DeviceInfo.DeviceData.Authentication.UserCollection(intIndex))
                Next
            End Using
            ValidateAndDisplay()
        End Sub

        Private Function TargetIndexes(ByVal enmTarget As Setting.Authentication.CResultCounterLimitSetting.TargetType) As List(Of Integer)
            ' Any target other than SelectedItem means every index in the collection. This
            ' includes empty users and others that have no row in the list.
            If enmTarget = Setting.Authentication.CResultCounterLimitSetting.TargetType.SelectedItem Then Return SelectedIndexes()
            Dim indexes As New List(Of Integer)
            For i As Integer = 0 To m_DeviceInfo.DeviceData.Authentication.UserCollection.Count - 1
                indexes.Add(i)
            Next
            Return indexes
        End Function

#End Region

    End Class
End Namespace
