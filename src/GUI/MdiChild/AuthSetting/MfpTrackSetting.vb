Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement

Namespace GUI.MdiChild.AuthSetting
    ''' <summary>
    ''' The departments (tracks) of the device: a list with add, edit, delete, copy, paste, list
    ''' columns, bulk upper limits and counter clearing. Every change goes into
    ''' DeviceData.Authentication.TrackCollection, and CTrack.AllValidator then sets each
    ''' department's EditFlag against DeviceDataB02: new eAdd, unchanged eNone, changed eUpdate,
    ''' refused eError; a deleted department keeps eDelete. Each row's Tag is the department's index.
    ''' </summary>
    Public Class MfpTrackSetting
        Inherits AbstractMfpView

        Friend pnlTitle As New Panel()
        Friend lblTitleTrack As New Label()
        Friend lblTrackItemCount As New Label()
        Friend WithEvents lstTrack As New ListView()
        Friend pnlButton As New Panel()
        Friend WithEvents btnAdd_AcsD As New Button()
        Friend WithEvents btnEdit_AcsD As New Button()
        Friend WithEvents btnDelete_Acs As New Button()
        Friend WithEvents btnListColumnSetting_AcsD As New Button()
        Private ToolTip1 As New ToolTip()

        ''' <summary>
        ''' This box is created in the constructor with the title from m_ParameterInfo and is used
        ''' for the limit and delete prompts.
        ''' </summary>
        Private myMessageBox As CMessageBox

        Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As CDevice, ByVal _ParameterInfo As CParameterInfo)
            MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            pnlTitle.Name = "pnlTitle"
            lblTitleTrack.Name = "lblTitleTrack"
            lblTrackItemCount.Name = "lblTrackItemCount"
            pnlButton.Name = "pnlButton"
            btnAdd_AcsD.Name = "btnAdd_AcsD"
            btnEdit_AcsD.Name = "btnEdit_AcsD"
            btnDelete_Acs.Name = "btnDelete_Acs"
            btnListColumnSetting_AcsD.Name = "btnListColumnSetting_AcsD"
            pnlTitle.Dock = DockStyle.Top
            pnlTitle.Height = 28
            lblTitleTrack.SetBounds(8, 6, 300, 18)
            lblTrackItemCount.SetBounds(320, 6, 200, 18)
            pnlTitle.Controls.AddRange(New Control() {lblTitleTrack, lblTrackItemCount})
            pnlButton.Dock = DockStyle.Bottom
            pnlButton.Height = 36
            ' The buttons go left to right, 120 wide with a 6-pixel gap, so their left edges are
            ' at x = 8, 134, 260 and 386.
            Dim x As Integer = 8
            For Each btn As Button In New Button() {btnAdd_AcsD, btnEdit_AcsD, btnDelete_Acs, btnListColumnSetting_AcsD}
                btn.SetBounds(x, 6, 120, 24)
                x += 126
                pnlButton.Controls.Add(btn)
            Next
            lstTrack.Dock = DockStyle.Fill
            lstTrack.View = View.Details
            lstTrack.FullRowSelect = True
            lstTrack.HideSelection = False
            ' lstTrack comes first so that, docked last, its Fill takes only the space between the
            ' button panel and the title panel.
            Me.Controls.AddRange(New Control() {lstTrack, pnlButton, pnlTitle})

            myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)
            CFormUtility.SetControlStyle(Me, ToolTip1)
            DispListView()
        End Sub

#Region "一覧表示"

        ''' <summary>
        ''' Rebuilds the list from the department collection: registered, deleted and refused departments, with
        ''' the columns of CParameterInfo.TrackListColumn that are visible.
        ''' </summary>
        Public Sub DispListView()
            Dim objColumns As MainControl.CListView.CListColumnCollection = m_ParameterInfo.TrackListColumn
            lstTrack.BeginUpdate()
            CTrack.ResetListColumns(objColumns, lstTrack)
            With m_DeviceInfo.DeviceData.Authentication.TrackCollection
                For intIndex As Integer = 0 To .Count - 1
                    Dim objTrackInfo As CTrackInfo = .Item(intIndex)
                    ' Departments that are not registered, deleted or refused get no row. Row
                    ' positions can therefore differ from collection indexes. For example, with
                    ' departments at indexes 0 and 2 and slot 1 skipped, rows 0 and 1 carry Tags 0
                    ' and 2.
                    If Not (objTrackInfo.IsEntry OrElse objTrackInfo.IsDeleted OrElse objTrackInfo.IsError) Then Continue For
                    Dim item As ListViewItem = Nothing
                    For i As Integer = 0 To objColumns.Count - 1
                        If Not objColumns(i).ColumnVisible Then Continue For
                        Dim strText As String = GetSubItemText(objTrackInfo, objColumns(i).ItemNo)
                        ' The first visible column becomes the item text and each later one a
                        ' subitem, so the cells line up with the visible headers only.
                        If item Is Nothing Then
                            item = New ListViewItem(strText)
                        Else
                            item.SubItems.Add(strText)
                        End If
                    Next
                    ' With no visible column the row is still added with empty text, so its Tag
                    ' and its selection keep working.
                    If item Is Nothing Then item = New ListViewItem("")
                    ' Every handler that acts on a department reads this Tag, never the row
                    ' position.
                    item.Tag = intIndex
                    lstTrack.Items.Add(item)
                Next
            End With
            lstTrack.EndUpdate()

            Dim intMax, intEntry, intEmpty, intError As Integer
            ' DataCount fills the counts through its ByRef arguments. The label shows registered
            ' over maximum, for example "12 / 100".
            CTrack.DataCount(m_DeviceInfo.DeviceData.Authentication, intMax, intEntry, intEmpty, intError)
            lblTrackItemCount.Text = intEntry & " / " & intMax
            ' The rebuild can change what is selected, so the buttons and menus are set again.
            SetButtonsEnabled()
        End Sub

        ''' <summary>
        ''' The text of one column (CTrack.SUBITEM_*) for a department. SUBITEM_NAME holds the
        ''' department information when departments are told apart by password only.
        ''' </summary>
        Private Function GetSubItemText(ByVal objTrackInfo As CTrackInfo, ByVal intItemNo As Integer) As String
            With objTrackInfo.TrackSetting
                Select Case intItemNo
                    Case CTrack.SUBITEM_EDIT_MODE
                        Return GetEditMode(objTrackInfo.EditFlag)
                    Case CTrack.SUBITEM_NAME
                        If m_ParameterInfo.IsTrackTypePassword(m_DeviceInfo) Then Return .TrackInfo
                        Return .TrackName
                    Case CTrack.SUBITEM_PASSWORD
                        ' The password shows as one "*" a character, so only its length is
                        ' visible.
                        Return New String("*"c, .TrackPassword.Length)
                    Case CTrack.SUBITEM_PRINT_ENABLED
                        Return m_ParameterInfo.GetTrackPrintEnabled(objTrackInfo.TrackSetting)
                    Case CTrack.SUBITEM_ENABLED_COLOR_PRINT
                        Return m_ParameterInfo.GetFuncCombEnabled(.ColorPrint.Print)
                    Case CTrack.SUBITEM_ENABLED_BW_PRINT
                        Return m_ParameterInfo.GetFuncCombEnabled(.BwPrint.Print)
                    Case CTrack.SUBITEM_ENABLED_BW_SEND
                        Return m_ParameterInfo.GetFuncCombEnabled(.ColorSend.Send)
                    Case CTrack.SUBITEM_TOTAL_LIMIT
                        Return m_ParameterInfo.GetBoxLimit(.TotalPrint.IsLimitOn, .TotalPrint.Limit)
                    Case CTrack.SUBITEM_COLOR_LIMIT_MANAGE
                        Return m_ParameterInfo.GetBoxLimit(.ColorPrint.IsLimitOn, .ColorPrint.Limit)
                    Case CTrack.SUBITEM_BW_LIMIT_MANAGE
                        Return m_ParameterInfo.GetBoxLimit(.BwPrint.IsLimitOn, .BwPrint.Limit)
                    Case CTrack.SUBITEM_BOX_LIMIT_MANAGE
                        Return m_ParameterInfo.GetBoxLimit(.BoxNumberLimit.IsLimitOn, .BoxNumberLimit.Limit)
                End Select
            End With
            ' A column number matched by no case shows an empty cell.
            Return ""
        End Function

        ''' <summary>The status column: added, updated, deleted or refused; unchanged departments show nothing.</summary>
        Friend Shared Function GetEditMode(ByVal enmEditFlag As CEnumDefine.EEditFlag) As String
            Select Case enmEditFlag
                Case CEnumDefine.EEditFlag.eAdd
                    Return CResource.GetResource("EditMode_Add", "", "")
                Case CEnumDefine.EEditFlag.eUpdate
                    Return CResource.GetResource("EditMode_Update", "", "")
                Case CEnumDefine.EEditFlag.eDelete
                    Return CResource.GetResource("EditMode_Delete", "", "")
                ' eReplace is shown with the same error text as eError.
                Case CEnumDefine.EEditFlag.eError, CEnumDefine.EEditFlag.eReplace
                    Return CResource.GetResource("EditMode_Error", "", "")
            End Select
            Return ""
        End Function

        ''' <summary>The collection indexes of the selected rows.</summary>
        Private Function SelectedIndexes() As List(Of Integer)
            Dim indexes As New List(Of Integer)
            For Each item As ListViewItem In lstTrack.SelectedItems
                indexes.Add(CInt(item.Tag))
            Next
            Return indexes
        End Function

        ''' <summary>
        ''' Edit needs one department that is not deleted; delete and copy need a selected department that is
        ''' not deleted. The window's menu items follow the buttons.
        ''' </summary>
        Public Sub SetButtonsEnabled()
            Dim intLiving As Integer = 0
            For Each intIndex As Integer In SelectedIndexes()
                ' Deleted departments still appear as rows and can be selected, but they do not
                ' count. For example, three selected rows with one deleted give intLiving 2: Edit
                ' is off because it needs exactly one selected row, and Delete is on.
                If Not m_DeviceInfo.DeviceData.Authentication.TrackCollection(intIndex).IsDeleted Then intLiving += 1
            Next
            btnEdit_AcsD.Enabled = (lstTrack.SelectedItems.Count = 1 AndAlso intLiving = 1)
            btnDelete_Acs.Enabled = intLiving > 0
            ' The menus are set only when the device window is present.
            If m_ParameterInfo.FDeviceView IsNot Nothing Then
                With m_ParameterInfo.FDeviceView
                    .mnuEditModify.Enabled = btnEdit_AcsD.Enabled
                    .mnuEditRemove.Enabled = btnDelete_Acs.Enabled
                    .mnuEditCopy.Enabled = intLiving > 0
                End With
            End If
        End Sub

        ''' <summary>
        ''' Sets every department's EditFlag against the read data, refreshes the tree and the list.
        ''' </summary>
        Private Sub ValidateAndDisplay()
            With m_DeviceInfo
                ' This runs after every change to the collection, so each department's flag
                ' matches the current data before the tree and the list are redrawn.
                CTrack.AllValidator(.DeviceData.Authentication.AuthSetting, _
                                    .DeviceData.DeviceAdminSetting.PermanentSetting.Security, _
                                    .DeviceData.Authentication.TrackCollection, _
                                    .DeviceDataB02.Authentication.TrackCollection)
            End With
            m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False)
            DispListView()
        End Sub

#End Region

#Region "追加・編集・削除"

        ''' <summary>
        ''' Opens the edit dialog on a copy of the department at intIndex (a new one when intIndex
        ''' is past the end); on OK the copy takes the department's place.
        ''' </summary>
        Private Function EditTrack(ByVal objTrackInfo As CTrackInfo, ByVal intIndex As Integer) As Boolean
            Dim objOriginal As CTrackInfo = objTrackInfo
            ' The dialog compares against the read department at the same index. A new department
            ' at or past the read count has no read counterpart, so it is compared with itself.
            ' For example, with 50 read departments, a new one at index 50 uses objTrackInfo.
            If intIndex < m_DeviceInfo.DeviceDataB02.Authentication.TrackCollection.Count Then
                objOriginal = m_DeviceInfo.DeviceDataB02.Authentication.TrackCollection(intIndex)
            End If
            Using frm As New Setting.Authentication.Track.FEdit(m_ParameterInfo, m_DeviceInfo, True)
                ' The dialog edits a copy, so Cancel leaves the collection unchanged.
                frm.EditTrackInfo = objTrackInfo.Copy()
                frm.OriginalTrackInfo = objOriginal
                frm.EditState = New Setting.Authentication.Parameter.CTrackEditState()
                frm.ListIndex = intIndex
                ' The box count comes from the read data's user boxes for this TrackID.
                frm.TrackBoxCount = CTrack.GetTrackBoxCount(objTrackInfo.TrackSetting.TrackID, m_DeviceInfo.DeviceDataB02.DeviceBox.UserBoxList)
                If frm.ShowDialog() <> DialogResult.OK Then Return False
                With m_DeviceInfo.DeviceData.Authentication.TrackCollection
                    ' For a new department intIndex equals Count, so it is appended. Otherwise the
                    ' edited copy replaces the department in place.
                    If intIndex < .Count Then
                        .Item(intIndex) = frm.EditTrackInfo
                    Else
                        .Add(frm.EditTrackInfo)
                    End If
                End With
            End Using
            Return True
        End Function

        ''' <summary>A new department, when the device has room for one.</summary>
        Private Sub btnAdd_AcsD_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd_AcsD.Click
            If CTrack.GetEmptyCount(m_DeviceInfo.DeviceData.Authentication) <= 0 Then
                myMessageBox.ShowErrorMsg("Message_Limit_Over")
                Return
            End If
            Dim objTrackInfo As New CTrackInfo()
            objTrackInfo.EditFlag = CEnumDefine.EEditFlag.eAdd
            ' Passing Count as the index makes EditTrack append the department on OK.
            If EditTrack(objTrackInfo, m_DeviceInfo.DeviceData.Authentication.TrackCollection.Count) Then ValidateAndDisplay()
        End Sub

        Private Sub btnEdit_AcsD_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEdit_AcsD.Click
            ' Edit is enabled only with exactly one selected department that is not deleted, so
            ' index 0 exists here.
            Dim intIndex As Integer = SelectedIndexes()(0)
            If EditTrack(m_DeviceInfo.DeviceData.Authentication.TrackCollection(intIndex), intIndex) Then ValidateAndDisplay()
        End Sub

        Private Sub lstTrack_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstTrack.DoubleClick
            ' PerformClick raises Click only when the button is enabled, so a double click follows
            ' the same rule as the button.
            btnEdit_AcsD.PerformClick()
        End Sub

        Private Sub lstTrack_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstTrack.SelectedIndexChanged
            SetButtonsEnabled()
        End Sub

        ''' <summary>
        ''' The selected departments are marked eDelete; a department added since the data was read is
        ''' removed.
        ''' </summary>
        Private Sub btnDelete_Acs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete_Acs.Click
            If myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem") <> DialogResult.Yes Then Return
            Dim indexes As List(Of Integer) = SelectedIndexes()
            ' Indexes are handled from highest to lowest so that RemoveAt does not shift those
            ' still to come. For example, with 5 and 7, removing 7 first keeps 5 valid; in
            ' ascending order the old 7 would become 6.
            indexes.Sort()
            indexes.Reverse()
            With m_DeviceInfo.DeviceData.Authentication.TrackCollection
                For Each intIndex As Integer In indexes
                    ' An index at or past the read count holds a department added since reading,
                    ' because additions and pastes are appended. Such a department is removed
                    ' outright, not marked.
                    If intIndex >= m_DeviceInfo.DeviceDataB02.Authentication.TrackCollection.Count Then
                        .RemoveAt(intIndex)
                    Else
                        .Item(intIndex).EditFlag = CEnumDefine.EEditFlag.eDelete
                    End If
                Next
            End With
            ValidateAndDisplay()
        End Sub

        ''' <summary>Shows or hides list columns (FListColumnSetting) and redraws the list.</summary>
        Private Sub btnListColumnSetting_AcsD_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnListColumnSetting_AcsD.Click
            ' The list is redrawn only when Execute returns True.
            If Common.FListColumnSetting.Execute(Me.FindForm(), m_ParameterInfo.TrackListColumn) Then DispListView()
        End Sub

#End Region

#Region "コピー・貼り付け"

        ''' <summary>Puts copies of the selected, not deleted departments on the clipboard.</summary>
        Public Sub CopyProcess()
            Dim objCopy As New CTrackInfoCollection()
            For Each intIndex As Integer In SelectedIndexes()
                With m_DeviceInfo.DeviceData.Authentication.TrackCollection(intIndex)
                    ' Copies go to the clipboard, so later edits here do not change what is
                    ' pasted.
                    If Not .IsDeleted Then objCopy.Add(.Copy())
                End With
            Next
            ' When no selected department is still present, the clipboard is left as it was.
            If objCopy.Count > 0 Then m_ParameterInfo.FDeviceView.ClipBoardCopyTrack(objCopy)
        End Sub

        ''' <summary>
        ''' Adds the clipboard's departments that this device can take (CTrack.GetPasteEnableData leaves out
        ''' duplicates), as long as there is room.
        ''' </summary>
        Public Sub PasteProcess()
            Dim objPaste As CTrackInfoCollection
            With m_ParameterInfo.FDeviceView
                Dim objClip As CTrackInfoCollection = .ClipBoardPasteTrack()
                ' An empty clipboard returns before any validation or redraw.
                If objClip.Count = 0 Then Return
                ' The clipboard's source device information is passed along with this device's,
                ' and GetPasteEnableData decides which departments can be pasted.
                objPaste = CTrack.GetPasteEnableData(.ClipBoardDeviceManagementInfo(), objClip, m_DeviceInfo, m_DeviceManagementInfo)
            End With
            For Each objTrackInfo As CTrackInfo In objPaste
                ' Room is checked before each department. The paste stops at the first one without
                ' room, and those already added remain and are validated below.
                If CTrack.GetEmptyCount(m_DeviceInfo.DeviceData.Authentication) <= 0 Then
                    myMessageBox.ShowErrorMsg("Message_Limit_Over")
                    Exit For
                End If
                ' Pasted departments are marked new and appended at the end, so a later delete
                ' removes them outright.
                objTrackInfo.EditFlag = CEnumDefine.EEditFlag.eAdd
                m_DeviceInfo.DeviceData.Authentication.TrackCollection.Add(objTrackInfo)
            Next
            ValidateAndDisplay()
        End Sub

#End Region

#Region "上限値・カウンタクリア"

        ''' <summary>
        ''' Bulk upper limits (FCounterLimit) for the selected or all departments; each changed department then
        ''' goes through the validation like an edit.
        ''' </summary>
        Public Sub CounterLimitSettingProcess()
            Using frm As New Setting.Authentication.Track.FCounterLimit(m_ParameterInfo, Define.Validater.DefAuth_TrackSetting, lstTrack.SelectedItems.Count)
                If frm.ShowDialog(Me.FindForm()) <> DialogResult.OK Then Return
                ' The dialog's Target decides whether the selected departments or every index in
                ' the collection is changed.
                For Each intIndex As Integer In TargetIndexes(frm.Result.Target)
                    frm.Result.UpdateLimitSettingTrack(m_DeviceInfo.DeviceData.Authentication.TrackCollection(intIndex), m_DeviceInfo.DeviceData.Authentication.AuthSetting.UserAndTrack)
                Next
            End Using
            ValidateAndDisplay()
        End Sub

        ''' <summary>Marks the selected or all departments' counters to be cleared at the next write.</summary>
        Public Sub ClearCounterProcess()
            Using frm As New Setting.Authentication.Track.FCounterClear(m_ParameterInfo, lstTrack.SelectedItems.Count)
                If frm.ShowDialog(Me.FindForm()) <> DialogResult.OK Then Return
                Dim objResult As New Setting.Authentication.CResultCounterLimitSetting()
                ' A fresh result object applies the clear mark to each target department.
                For Each intIndex As Integer In TargetIndexes(frm.Target)
                    objResult.UpdateCounterClearSettingTrack(m_DeviceInfo.DeviceData.Authentication.TrackCollection(intIndex))
                Next
            End Using
            ValidateAndDisplay()
        End Sub

        Private Function TargetIndexes(ByVal enmTarget As Setting.Authentication.CResultCounterLimitSetting.TargetType) As List(Of Integer)
            ' Any target other than SelectedItem covers every index from 0 to Count - 1, including
            ' departments that have no row in the list.
            If enmTarget = Setting.Authentication.CResultCounterLimitSetting.TargetType.SelectedItem Then Return SelectedIndexes()
            Dim indexes As New List(Of Integer)
            For i As Integer = 0 To m_DeviceInfo.DeviceData.Authentication.TrackCollection.Count - 1
                indexes.Add(i)
            Next
            Return indexes
        End Function

#End Region

    End Class
End Namespace
