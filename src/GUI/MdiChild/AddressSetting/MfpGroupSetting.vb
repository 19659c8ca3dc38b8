Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common
Imports DataAddress = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address

Namespace GUI.MdiChild.AddressSetting
''' <summary>
''' グループ宛先一覧: the groups of the device. Editing an empty slot asks for the send group
''' first (FSelectMode); the name and members are edited in Group.FSingleEdit.
''' </summary>
Partial Public Class MfpGroupSetting
    Inherits AbstractMfpView

#Region " メンバー変数 "
    ''' <summary>
    ''' Made in myInit from the title m_ParameterInfo gives. It is used for the delete question, the
    ''' paste limit error and the search result.
    ''' </summary>
    Private myMessageBox As CMessageBox

    ''' <summary>Groups copied in this window, pasted into empty slots of the list.</summary>
    Private Shared myClipGroupAbbr As New DataAddress.CGroupAbbrCollection
#End Region

#Region " コンストラクタ "
    Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As v4.DataObjectV511s.CDevice, ByVal _ParameterInfo As CParameterInfo)
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        ' この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' myInit must run after InitializeComponent, because it styles lstGroup, ToolTip1 and
        ' EditContextMenu, which exist only once the designer code has made them.
        Me.myInit()
    End Sub
#End Region

#Region "[Method]ビュー生成・設定"
    ''' <summary>
    ''' Sets up the message box and the list columns once; the rows themselves are filled by
    ''' DispListView on Load.
    ''' </summary>
    Private Sub myInit()
        myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)

        CFormUtility.SetControlStyle(Me, Me.ToolTip1)
        CFormUtility.SetResourceContext(Me, Me.EditContextMenu)
        CFormUtility.SetListViewStyle(Me.lstGroup, Me.EditContextMenu, Nothing, True)
        ' The columns are built from GroupAbbrListColumn, the same list SetListViewItem and
        ' DispListView walk, so cells and header columns line up.
        CGroupAbbr.ResetListColumns(m_ParameterInfo.GroupAbbrListColumn, Me.lstGroup)
    End Sub

    ''' <summary>
    ''' Read from m_DeviceInfo on every use, so all methods work on the live device data and an
    ''' element ApplyEdit replaces is what later reads see.
    ''' </summary>
    Private ReadOnly Property GroupAbbrCollection() As DataAddress.CGroupAbbrCollection
        Get
            Return m_DeviceInfo.DeviceData.Address.GroupAbbrCollection
        End Get
    End Property

    ''' <summary>
    ''' Maps a column's ItemNo to the cell text for one group; an ItemNo not handled here gives an
    ''' empty cell instead of an error.
    ''' </summary>
    Private Function GetItemData(ByVal objGroupAbbr As DataAddress.CGroupAbbr, ByVal intItemNo As Integer) As String
        With objGroupAbbr
            Select Case intItemNo
                Case CGroupAbbr.SUBITEM_EDIT_MODE
                    Return m_ParameterInfo.GetStatusMessage(.EditFlag)
                Case CGroupAbbr.SUBITEM_NUMBER
                    Return .DispGroupAbbrNo
                Case CGroupAbbr.SUBITEM_NAME
                    Return .Name
                Case CGroupAbbr.SUBITEM_ADDRESS
                    ' The members as their speed dial numbers, for example "1,5,12".
                    Return String.Join(",", .AbbrNoList.ToArray)
                Case Else
                    Return ""
            End Select
        End With
    End Function

    ''' <summary>
    ''' Cell 0 always takes column 0, visible or not; the other cells are filled only for visible
    ''' columns, p counting them. With four columns and column 2 hidden, cells 0, 1 and 2 take
    ''' columns 0, 1 and 3. The row must have as many cells as DispListView added for the same
    ''' column list, or SubItems(p) fails.
    ''' </summary>
    Private Sub SetListViewItem(ByVal objItem As ListViewItem, ByVal objGroupAbbr As DataAddress.CGroupAbbr)
        Dim p As Integer = 0
        objItem.SubItems(0).Text = GetItemData(objGroupAbbr, m_ParameterInfo.GroupAbbrListColumn(0).ItemNo)
        For i As Integer = 1 To m_ParameterInfo.GroupAbbrListColumn.Count - 1
            If m_ParameterInfo.GroupAbbrListColumn(i).ColumnVisible Then
                p += 1
                objItem.SubItems(p).Text = GetItemData(objGroupAbbr, m_ParameterInfo.GroupAbbrListColumn(i).ItemNo)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Rebuilds every row from GroupAbbrCollection, one row per slot with empty slots included,
    ''' added in collection order so a row's index equals its Tag.
    ''' </summary>
    Public Sub DispListView()
        Me.Cursor = Cursors.WaitCursor
        With Me.lstGroup
            ' BeginUpdate and EndUpdate hold back repainting while the rows are added, so the list
            ' is drawn once.
            .BeginUpdate()
            .Items.Clear()
            For intIndex As Integer = 0 To GroupAbbrCollection.Count - 1
                Dim objItem As ListViewItem = .Items.Add("")
                For i As Integer = 1 To m_ParameterInfo.GroupAbbrListColumn.Count - 1
                    ' One blank cell per visible column after the first, exactly the cells
                    ' SetListViewItem writes.
                    If m_ParameterInfo.GroupAbbrListColumn(i).ColumnVisible Then objItem.SubItems.Add("")
                Next
                ' Tag is the position in GroupAbbrCollection.
                objItem.Tag = intIndex
                SetListViewItem(objItem, GroupAbbrCollection(intIndex))
            Next
            .EndUpdate()
            ' Selecting the first row lets SelectedIndexChanged run SetButtonsEnabled with a row
            ' chosen; it is also called below so the buttons are right for an empty list.
            If .Items.Count > 0 Then .Items(0).Selected = True
        End With
        ' The count label is refreshed after the rows so it matches the list just built.
        GetDataCount()
        Me.SetButtonsEnabled()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Rewrites every row in place, keeping the selection (after another view changed the data).
    ''' </summary>
    Public Sub ReDispListView()
        ' Relies on the rows still being those DispListView made, each Tag a valid position; only
        ' texts change, never the row count.
        For Each objItem As ListViewItem In lstGroup.Items
            SetListViewItem(objItem, GroupAbbrCollection(CInt(objItem.Tag)))
        Next
        Me.SetButtonsEnabled()
    End Sub

    ''' <summary>Shows and returns the number of registered groups.</summary>
    Public Function GetDataCount() As Integer
        ' Only intEntry is used: 12 registered groups in 100 slots show "12 / 100".
        Dim intEntry, intEmpty, intError As Integer
        CGroupAbbr.DataCount(GroupAbbrCollection, intEntry, intEmpty, intError)
        lblGroupItemCount.Text = intEntry.ToString & " / " & GroupAbbrCollection.Count.ToString
        Return intEntry
    End Function

    ''' <summary>
    ''' Returns the first selected row's index, or -1 with no selection; callers use it as a
    ''' collection position, which holds because rows are added in collection order.
    ''' </summary>
    Private Function GetSelectRow() As Integer
        If lstGroup.SelectedItems.Count = 0 Then Return -1
        Return lstGroup.SelectedItems(0).Index
    End Function
#End Region

#Region "[Method]ボタン状態"
    ''' <summary>
    ''' Each action is enabled from the current selection and the clipboard, on the buttons, the
    ''' context menu and the main window's Edit menu alike.
    ''' </summary>
    Public Sub SetButtonsEnabled()
        Dim intSelected As Integer = lstGroup.SelectedItems.Count
        Dim blnEntry As Boolean = False
        ' blnEntry becomes True if at least one selected row is a registered group, so delete and
        ' copy are offered for a selection mixing groups and empty slots.
        For Each objItem As ListViewItem In lstGroup.SelectedItems
            If GroupAbbrCollection(CInt(objItem.Tag)).IsEntry Then blnEntry = True
        Next

        ' Paste needs exactly one row as its starting point and at least one group in the
        ' clipboard.
        Dim blnPaste As Boolean = (intSelected = 1) AndAlso myClipGroupAbbr.Count > 0
        btnEdit_AcsD.Enabled = (intSelected = 1)
        ctmEdit.Enabled = (intSelected = 1)
        btnDelete_Acs.Enabled = blnEntry
        ctmDelete.Enabled = blnEntry
        btnCopy_Acs.Enabled = blnEntry
        ctmCopy.Enabled = blnEntry
        btnPaste_Acs.Enabled = blnPaste
        ctmPaste.Enabled = blnPaste

        With m_ParameterInfo.FDeviceView
            .mnuEditModify.Enabled = (intSelected = 1)
            .mnuEditRemove.Enabled = blnEntry
            .mnuEditCopy.Enabled = blnEntry
            .mnuEditPaste.Enabled = blnPaste
            ' Search does not depend on the selection, so it stays on.
            .mnuEditSearch.Enabled = True
        End With
    End Sub
#End Region

#Region "[Event] イベント処理"
    Private Sub MfpGroupSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The list is filled on Load, after the constructor has set the columns up.
        Me.DispListView()
    End Sub

    Private Sub lstGroup_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstGroup.SelectedIndexChanged
        Me.SetButtonsEnabled()
    End Sub

    Private Sub lstGroup_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstGroup.DoubleClick
        ' A double-click edits only when the edit button allows it, that is with exactly one row
        ' selected.
        If btnEdit_AcsD.Enabled Then btnEdit_AcsD.PerformClick()
    End Sub

    Private Sub ctmEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctmEdit.Click
        ' The context menu items all go through the buttons' Click handlers, so each action is
        ' handled in one place.
        btnEdit_AcsD.PerformClick()
    End Sub

    Private Sub ctmDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctmDelete.Click
        btnDelete_Acs.PerformClick()
    End Sub

    Private Sub ctmCopy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctmCopy.Click
        btnCopy_Acs.PerformClick()
    End Sub

    Private Sub ctmPaste_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctmPaste.Click
        btnPaste_Acs.PerformClick()
    End Sub

    Private Sub ctmFind_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctmFind.Click
        btnFind_AcsD.PerformClick()
    End Sub

    ''' <summary>
    ''' 編集: a new group first takes its send group in FSelectMode, then its name and members in
    ''' FSingleEdit.
    ''' </summary>
    Private Sub btnEdit_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit_AcsD.Click
        ' Guards direct calls; the button itself is enabled only for one row.
        If lstGroup.SelectedItems.Count <> 1 Then Exit Sub
        Dim intIndex As Integer = CInt(lstGroup.SelectedItems(0).Tag)
        ' The dialogs work on a copy, so cancelling either of them leaves the slot as it was.
        Dim objEditGroupAbbr As DataAddress.CGroupAbbr = GroupAbbrCollection(intIndex).Copy

        ' For an empty slot the send group is chosen first; if FSelectMode is cancelled,
        ' FSingleEdit never opens.
        If Not objEditGroupAbbr.IsEntry Then
            Using objSelect As New GUI.Setting.Address.Group.FSelectMode(m_ParameterInfo, m_DeviceInfo)
                objSelect.EditGroupAbbr = objEditGroupAbbr
                If objSelect.ShowDialog() <> DialogResult.OK Then Exit Sub
                ' The dialog's EditGroupAbbr is read back, so whatever object it holds after OK is
                ' what FSingleEdit receives.
                objEditGroupAbbr = objSelect.EditGroupAbbr
            End Using
        End If

        Using objEdit As New GUI.Setting.Address.Group.FSingleEdit(m_ParameterInfo, m_DeviceInfo)
            objEdit.EditGroupAbbr = objEditGroupAbbr
            ' Exit Sub inside Using still disposes the dialog; the list, count and tree are then
            ' left untouched.
            If objEdit.ShowDialog() <> DialogResult.OK Then Exit Sub
            ApplyEdit(intIndex, objEdit.EditGroupAbbr)
        End Using

        ' The row is redrawn from the collection, where ApplyEdit put the edited group; the count
        ' changes when an empty slot became a group.
        SetListViewItem(lstGroup.SelectedItems(0), GroupAbbrCollection(intIndex))
        GetDataCount()
        Me.SetButtonsEnabled()
        lstGroup.Focus()
        ' The tree is updated last, after the data and the list.
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False)
    End Sub

    ''' <summary>
    ''' A slot without a group, or one added in this session, becomes Add; any other Edit.
    ''' </summary>
    Private Sub ApplyEdit(ByVal intIndex As Integer, ByVal objEditGroupAbbr As DataAddress.CGroupAbbr)
        Dim objOld As DataAddress.CGroupAbbr = GroupAbbrCollection(intIndex)
        ' Example: a group read from the device and edited becomes Edit; a group added and then
        ' edited again stays Add rather than turning into Edit.
        If Not objOld.IsEntry OrElse objOld.EditFlag = CEnumDefine.EEditFlag.Add Then
            objEditGroupAbbr.EditFlag = CEnumDefine.EEditFlag.Add
        Else
            objEditGroupAbbr.EditFlag = CEnumDefine.EEditFlag.Edit
        End If
        ' The edited copy replaces the element, so every later read of GroupAbbrCollection sees
        ' the new object.
        GroupAbbrCollection(intIndex) = objEditGroupAbbr
    End Sub

    ''' <summary>削除: the groups are cleared and taken out of the program keys that use them.</summary>
    Private Sub btnDelete_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete_Acs.Click
        ' Nothing is changed unless the user answers Yes.
        If myMessageBox.ShowYesNoMsg("Message_DeleteGroup") <> DialogResult.Yes Then Exit Sub

        For Each objItem As ListViewItem In lstGroup.SelectedItems
            Dim objGroupAbbr As DataAddress.CGroupAbbr = GroupAbbrCollection(CInt(objItem.Tag))
            ' Empty slots in the selection are passed over but still redrawn.
            If objGroupAbbr.IsEntry Then
                CGroupAbbr.DeleteGroupAbbr(objGroupAbbr, m_DeviceInfo.DeviceData.Address.ProgramKeyCollection)
            End If
            SetListViewItem(objItem, objGroupAbbr)
        Next
        ' Called once, after all selected groups are handled.
        m_ParameterInfo.UpdateListViewByDeleteGroupAbbr()
        GetDataCount()
        Me.SetButtonsEnabled()
        lstGroup.Focus()
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False)
    End Sub

    Private Sub btnCopy_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy_Acs.Click
        ' A new collection replaces the clipboard, so each copy drops what was copied before;
        ' being Shared, it is one clipboard for every instance of this class.
        myClipGroupAbbr = New DataAddress.CGroupAbbrCollection
        For Each objItem As ListViewItem In lstGroup.SelectedItems
            ' Only registered groups are copied, each as a Copy, so later edits in the list do not
            ' change the clipboard.
            If GroupAbbrCollection(CInt(objItem.Tag)).IsEntry Then myClipGroupAbbr.Add(GroupAbbrCollection(CInt(objItem.Tag)).Copy)
        Next
        ' Refreshes the paste button now that the clipboard may hold groups.
        Me.SetButtonsEnabled()
    End Sub

    ''' <summary>
    ''' 貼り付け: the copied groups fill the empty slots from the selected row on, as new groups.
    ''' </summary>
    Private Sub btnPaste_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPaste_Acs.Click
        ' Paste is enabled only with one row selected, so the scan starts at that row.
        Dim intRow As Integer = GetSelectRow()
        For Each objClip As DataAddress.CGroupAbbr In myClipGroupAbbr
            ' Registered slots are skipped, so pasting never overwrites a group.
            While intRow < GroupAbbrCollection.Count AndAlso GroupAbbrCollection(intRow).IsEntry
                intRow += 1
            End While
            ' Example: 100 slots, the scan at 98 and three groups in the clipboard with 98 and 99
            ' empty: two are pasted, the third shows Message_Limit_Over and the loop stops,
            ' keeping the two.
            If intRow >= GroupAbbrCollection.Count Then
                myMessageBox.ShowErrorMsg("Message_Limit_Over", "")
                Exit For
            End If
            Dim objNew As DataAddress.CGroupAbbr = objClip.Copy
            ' The pasted group takes the target slot's number, not the number of the group it was
            ' copied from.
            objNew.GroupAbbrNo = GroupAbbrCollection(intRow).GroupAbbrNo
            ' The target slot is empty, so ApplyEdit marks the pasted group Add.
            ApplyEdit(intRow, objNew)
            ' The next group looks for a slot after the one just filled.
            intRow += 1
        Next
        ' All rows are rewritten, since the pasted groups can be anywhere below the selection.
        ReDispListView()
        GetDataCount()
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False)
    End Sub

    ''' <summary>検索: the next group after the selected row whose name holds the search text.</summary>
    Private Sub btnFind_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind_AcsD.Click
        ' Trim makes a text of only spaces count as empty, which just moves focus to the box.
        Dim strFind As String = txtFilter.Text.Trim
        If strFind = "" Then
            txtFilter.Focus()
            Exit Sub
        End If
        Dim intStart As Integer = GetSelectRow()
        ' n runs from 1 to Count, so each slot is checked once and the selected row last. With 10
        ' slots and row 7 selected the order is 8, 9, 0, ..., 7; with no selection intStart is -1
        ' and the search starts at 0. With no slots the loop does not run, so Mod never divides by
        ' zero.
        For n As Integer = 1 To GroupAbbrCollection.Count
            Dim intIndex As Integer = (intStart + n) Mod GroupAbbrCollection.Count
            ' Only registered groups match, by a case-insensitive substring test in the current
            ' culture.
            If GroupAbbrCollection(intIndex).IsEntry AndAlso GroupAbbrCollection(intIndex).Name.IndexOf(strFind, StringComparison.CurrentCultureIgnoreCase) >= 0 Then
                ' The old selection is cleared so only the match ends up selected.
                lstGroup.SelectedItems.Clear()
                lstGroup.Items(intIndex).Selected = True
                lstGroup.EnsureVisible(intIndex)
                lstGroup.Focus()
                Exit Sub
            End If
        Next
        ' Reached only when no slot matched.
        myMessageBox.ShowConfirmMsg("Message_FoundNoEntry", MessageBoxButtons.OK)
    End Sub
#End Region

End Class
End Namespace
