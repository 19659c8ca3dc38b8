Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common
Imports DataAddress = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address

Namespace GUI.MdiChild.AddressSetting
''' <summary>
''' 短縮宛先一覧: the speed dials of the device. Editing an empty slot asks for the destination
''' kind first; several selected entries are edited together through FMultiEdit.
''' </summary>
Partial Public Class MfpAbbrSetting
    Inherits AbstractMfpView

#Region " メンバー変数 "
    ''' <summary>
    ''' Created in myInit with the title from m_ParameterInfo; it is used for the delete question,
    ''' the paste limit error and the search result message.
    ''' </summary>
    Private myMessageBox As CMessageBox
#End Region

#Region " コンストラクタ "
    Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As v4.DataObjectV511s.CDevice, ByVal _ParameterInfo As CParameterInfo)
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        ' この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' myInit reads m_ParameterInfo, set by the base constructor, and the designer's controls,
        ' so it has to run after InitializeComponent.
        Me.myInit()
    End Sub
#End Region

#Region "[Method]ビュー生成・設定"
    Private Sub myInit()
        myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)

        CFormUtility.SetControlStyle(Me, Me.ToolTip1)
        CFormUtility.SetResourceContext(Me, Me.EditContextMenu)
        CFormUtility.SetListViewStyle(Me.lstAbbr, Me.EditContextMenu, Nothing, True)
        ' The columns come from AbbrListColumn; the same list drives DispListView and
        ' SetListViewItem, so all three must agree on which columns are visible.
        CAbbr.ResetListColumns(m_ParameterInfo.AbbrListColumn, Me.lstAbbr)
    End Sub

    ''' <summary>
    ''' Always read through m_DeviceInfo.DeviceData, so a slot replaced by ApplyEdit is what every
    ''' later read of the list, counts and buttons sees.
    ''' </summary>
    Private ReadOnly Property AbbrCollection() As DataAddress.CAbbrCollection
        Get
            Return m_DeviceInfo.DeviceData.Address.AbbrCollection
        End Get
    End Property

    ''' <summary>
    ''' 一覧の表示内容: one column of one entry, by the column's ItemNo.
    ''' </summary>
    Private Function GetItemData(ByVal objAbbr As DataAddress.CAbbr, ByVal intItemNo As Integer) As String
        With objAbbr
            Select Case intItemNo
                Case CAbbr.SUBITEM_EDIT_MODE
                    Return m_ParameterInfo.GetStatusMessage(.EditFlag)
                Case CAbbr.SUBITEM_NUMBER
                    Return .DispAbbrNo
                Case CAbbr.SUBITEM_NAME
                    Return .Name
                Case CAbbr.SUBITEM_SEND_MODE
                    ' Send mode, address and search key are blank for a slot without an entry.
                    If Not .IsEntry Then Return ""
                    Return m_ParameterInfo.GetSendModeNameSpeedDial(.SendConfiguration.AddressInfo.SendMode)
                Case CAbbr.SUBITEM_ADDRESS
                    If Not .IsEntry Then Return ""
                    Return m_ParameterInfo.GetAddressPhone(.SendConfiguration.AddressInfo)
                Case CAbbr.SUBITEM_WELL_USE
                    ' The IsEntry test makes an empty slot show the "not well used" text; the
                    ' comparison with "true" ignores case through LCase.
                    Return m_ParameterInfo.GetWellUse(.IsEntry AndAlso LCase(.WellUse) = "true")
                Case CAbbr.SUBITEM_SEARCH_KEY
                    If Not .IsEntry Then Return ""
                    Return m_ParameterInfo.GetSearchKey(.SearchKey)
                Case Else
                    Return ""
            End Select
        End With
    End Function

    Private Sub SetListViewItem(ByVal objItem As ListViewItem, ByVal objAbbr As DataAddress.CAbbr)
        Dim p As Integer = 0
        ' Column 0 always fills subitem 0, visible or not; later columns fill subitems 1, 2, …
        ' only when visible. Example: four columns with column 2 hidden give subitems 0, 1, 2 from
        ' columns 0, 1, 3.
        objItem.SubItems(0).Text = GetItemData(objAbbr, m_ParameterInfo.AbbrListColumn(0).ItemNo)
        For i As Integer = 1 To m_ParameterInfo.AbbrListColumn.Count - 1
            If m_ParameterInfo.AbbrListColumn(i).ColumnVisible Then
                p += 1
                objItem.SubItems(p).Text = GetItemData(objAbbr, m_ParameterInfo.AbbrListColumn(i).ItemNo)
            End If
        Next
    End Sub

    ''' <summary>
    ''' 一覧を作り直す. After an import (blnImport) the selected row stays where it was.
    ''' </summary>
    Public Sub DispListView(ByVal blnImport As Boolean)
        ' Read before Items.Clear, which drops the selection.
        Dim intSelectRow As Integer = GetSelectRow()

        Me.Cursor = Cursors.WaitCursor
        With Me.lstAbbr
            .BeginUpdate()
            .Items.Clear()
            ' One row per slot, empty slots included, so after a rebuild each row's index equals
            ' its Tag.
            For intIndex As Integer = 0 To AbbrCollection.Count - 1
                Dim objItem As ListViewItem = .Items.Add("")
                For i As Integer = 1 To m_ParameterInfo.AbbrListColumn.Count - 1
                    ' Subitems are added only for visible columns after the first, matching the p
                    ' counter in SetListViewItem; with more visible columns than subitems it would
                    ' index past the end.
                    If m_ParameterInfo.AbbrListColumn(i).ColumnVisible Then objItem.SubItems.Add("")
                Next
                ' Tag is the position in AbbrCollection.
                objItem.Tag = intIndex
                SetListViewItem(objItem, AbbrCollection(intIndex))
            Next
            .EndUpdate()

            If .Items.Count > 0 Then
                ' After a paste the previously selected row is selected again if it still exists,
                ' otherwise the first row. Example: row 5 selected before rebuilding 100 rows
                ' gives row 5 selected again.
                If blnImport AndAlso intSelectRow >= 0 AndAlso intSelectRow < .Items.Count Then
                    SetFocusRow(intSelectRow)
                Else
                    .Items(0).Selected = True
                End If
            End If
        End With
        DispDataCount()
        ' The rebuild changed the selection, so the button state is computed again.
        Me.SetButtonsEnabled()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub DispDataCount()
        Dim intEntry, intEmpty, intError As Integer
        CAbbr.DataCount(AbbrCollection, intEntry, intEmpty, intError)
        ' Shows registered entries over all slots, for example "12 / 100"; the empty and error
        ' counts are not used here.
        lblDialItemCount.Text = intEntry.ToString & " / " & AbbrCollection.Count.ToString
    End Sub

    Private Sub DispSelectedItems()
        ' Only the selected rows are refreshed; edit and delete touch only the selected slots, and
        ' the selection is kept.
        For Each objItem As ListViewItem In lstAbbr.SelectedItems
            SetListViewItem(objItem, AbbrCollection(CInt(objItem.Tag)))
        Next
        DispDataCount()
    End Sub
#End Region

#Region "[Method]行・空き数"
    ''' <summary>The first selected row, or -1.</summary>
    Public Function GetSelectRow() As Integer
        If lstAbbr.SelectedItems.Count = 0 Then Return -1
        Return lstAbbr.SelectedItems(0).Index
    End Function

    Public Function GetFocusRow() As Integer
        ' Falls back to the selected row when no row has focus, so the result is -1 when there is
        ' neither.
        If lstAbbr.FocusedItem Is Nothing Then Return GetSelectRow()
        Return lstAbbr.FocusedItem.Index
    End Function

    Public Sub SetFocusRow(ByVal intTargetRow As Integer)
        ' Out-of-range rows, -1 included, are ignored, so a caller can pass GetSelectRow directly.
        If intTargetRow < 0 OrElse intTargetRow >= lstAbbr.Items.Count Then Exit Sub
        ' The selection is cleared first so that only the target row ends up selected.
        lstAbbr.SelectedItems.Clear()
        lstAbbr.Items(intTargetRow).Selected = True
        lstAbbr.Items(intTargetRow).Focused = True
        lstAbbr.EnsureVisible(intTargetRow)
    End Sub

    ''' <summary>Slots without an entry (CAbbr.DataCount: deleted slots count as empty).</summary>
    Public Function GetAllEmptyCount() As Integer
        Dim intEntry, intEmpty, intError As Integer
        CAbbr.DataCount(AbbrCollection, intEntry, intEmpty, intError)
        Return intEmpty
    End Function

    ''' <summary>Slots an import may fill (CAbbr.EmptyDataCount: deleted slots stay used).</summary>
    Public Function GetAllEmptyCount4Imports() As Integer
        Return CAbbr.EmptyDataCount(AbbrCollection)
    End Function

    ''' <summary>The empty slots from the selected row on.</summary>
    Public Function GetLaterEmptyCount() As Integer
        Dim intEntry, intEmpty, intError As Integer
        CAbbr.DataCount(GetLaterCollection(), intEntry, intEmpty, intError)
        Return intEmpty
    End Function

    Public Function GetLaterEmptyCount4Imports() As Integer
        Return CAbbr.EmptyDataCount(GetLaterCollection())
    End Function

    Private Function GetLaterCollection() As DataAddress.CAbbrCollection
        Dim objLater As New DataAddress.CAbbrCollection
        ' With no selection Math.Max starts at 0, giving the whole collection. Example: row 40
        ' selected out of 100 gives slots 40 to 99, 60 slots.
        For i As Integer = Math.Max(GetSelectRow(), 0) To AbbrCollection.Count - 1
            objLater.Add(AbbrCollection(i))
        Next
        Return objLater
    End Function
#End Region

#Region "[Method]ボタン状態"
    Public Sub SetButtonsEnabled()
        Dim intSelected As Integer = lstAbbr.SelectedItems.Count
        Dim blnEntry As Boolean = False
        For Each objItem As ListViewItem In lstAbbr.SelectedItems
            ' One selected entry is enough to enable delete and copy on a mixed selection; those
            ' handlers skip the empty slots.
            If AbbrCollection(CInt(objItem.Tag)).IsEntry Then blnEntry = True
        Next

        ' One row opens the single edit (an empty one adds an entry); several rows, all
        ' registered, open the multi edit.
        Dim blnEdit As Boolean = (intSelected = 1) OrElse (intSelected > 1 AndAlso AllSelectedEntried())
        btnEdit_AcsD.Enabled = blnEdit
        ctmEdit.Enabled = blnEdit
        btnDelete_Acs.Enabled = blnEntry
        ctmDelete.Enabled = blnEntry
        btnCopy_Acs.Enabled = blnEntry
        ctmCopy.Enabled = blnEntry
        ' Paste needs exactly one row, because that row is the start position passed to
        ' CAbbr.AddressAbbr.
        Dim blnPaste As Boolean = (intSelected = 1) AndAlso m_ParameterInfo.FDeviceView.ClipBoardCountAbbr() > 0
        btnPaste_Acs.Enabled = blnPaste
        ctmPaste.Enabled = blnPaste
        ' Number change needs one registered entry, since its handler reads only SelectedItems(0).
        btnChangeNo_AcsD.Enabled = (intSelected = 1) AndAlso blnEntry

        With m_ParameterInfo.FDeviceView
            .mnuEditModify.Enabled = blnEdit
            .mnuEditRemove.Enabled = blnEntry
            .mnuEditCopy.Enabled = blnEntry
            .mnuEditPaste.Enabled = blnPaste
            ' Search is enabled in the main menu regardless of selection.
            .mnuEditSearch.Enabled = True
        End With
    End Sub

    Private Function AllSelectedEntried() As Boolean
        For Each objItem As ListViewItem In lstAbbr.SelectedItems
            If Not AbbrCollection(CInt(objItem.Tag)).IsEntry Then Return False
        Next
        Return True
    End Function
#End Region

#Region "[Event] イベント処理"
    Private Sub MfpAbbrSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DispListView(False)
    End Sub

    Private Sub lstAbbr_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstAbbr.SelectedIndexChanged
        Me.SetButtonsEnabled()
    End Sub

    Private Sub lstAbbr_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstAbbr.DoubleClick
        ' Goes through the button only when it is enabled, so a double-click on several rows that
        ' include an empty slot does nothing.
        If btnEdit_AcsD.Enabled Then btnEdit_AcsD.PerformClick()
    End Sub

    Private Sub ctmEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctmEdit.Click
        ' The context menu items only click the matching buttons, so each action is handled in one
        ' place.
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
    ''' 編集: one row opens FSingleEdit (an empty slot first asks for the destination kind in
    ''' FSelectMode); several rows open FMultiEdit.
    ''' </summary>
    Private Sub btnEdit_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit_AcsD.Click
        ' With no selected row nothing is edited; the list, buttons and tree are still refreshed
        ' below.
        If lstAbbr.SelectedItems.Count = 1 Then
            EditSingle(CInt(lstAbbr.SelectedItems(0).Tag))
        ElseIf lstAbbr.SelectedItems.Count > 1 Then
            EditMulti()
        End If
        DispSelectedItems()
        Me.SetButtonsEnabled()
        lstAbbr.Focus()
        ' The tree is refreshed because the edit may change what it shows for this device.
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False)
    End Sub

    Private Sub EditSingle(ByVal intIndex As Integer)
        ' A copy is edited, so cancelling either dialog leaves the slot in the collection
        ' unchanged.
        Dim objEditAbbr As DataAddress.CAbbr = AbbrCollection(intIndex).Copy
        Dim blnNew As Boolean = Not objEditAbbr.IsEntry

        If blnNew Then
            Using objSelect As New GUI.Setting.Address.SpeedDial.FSelectMode(m_ParameterInfo, m_DeviceInfo)
                objSelect.EditAbbr = objEditAbbr
                ' Cancelling the kind selection ends here without opening the edit dialog.
                If objSelect.ShowDialog() <> DialogResult.OK Then Exit Sub
                objEditAbbr = objSelect.EditAbbr
            End Using
        End If

        Using objEdit As New GUI.Setting.Address.SpeedDial.FSingleEdit(m_ParameterInfo, m_DeviceInfo)
            objEdit.EditAbbr = objEditAbbr
            ' OriginalAbbr is a copy of the same slot from DeviceDataB02, not of the current,
            ' possibly edited, slot.
            objEdit.OriginalAbbr = m_DeviceInfo.DeviceDataB02.Address.AbbrCollection(intIndex).Copy
            If objEdit.ShowDialog() <> DialogResult.OK Then Exit Sub
            objEditAbbr = objEdit.EditAbbr
        End Using

        ApplyEdit(intIndex, objEditAbbr)
    End Sub

    ''' <summary>
    ''' Puts an edited entry into its slot: a slot without an entry becomes Add, an added one
    ''' stays Add, any other becomes Edit.
    ''' </summary>
    Friend Sub ApplyEdit(ByVal intIndex As Integer, ByVal objEditAbbr As DataAddress.CAbbr)
        Dim objOldAbbr As DataAddress.CAbbr = AbbrCollection(intIndex)
        ' Example: an empty slot is added (Add) and edited again; it stays Add. A slot that
        ' already held an entry with any other flag becomes Edit.
        If Not objOldAbbr.IsEntry OrElse objOldAbbr.EditFlag = CEnumDefine.EEditFlag.Add Then
            objEditAbbr.EditFlag = CEnumDefine.EEditFlag.Add
        Else
            objEditAbbr.EditFlag = CEnumDefine.EEditFlag.Edit
        End If
        ' The whole slot object is replaced by the edited copy.
        AbbrCollection(intIndex) = objEditAbbr
    End Sub

    Private Sub EditMulti()
        ' The dialog is seeded from the first selected entry's search key and refer licence;
        ' well-use starts Indeterminate, which means "leave unchanged".
        Dim objFirst As DataAddress.CAbbr = AbbrCollection(CInt(lstAbbr.SelectedItems(0).Tag))
        Using objEdit As New GUI.Setting.Address.SpeedDial.FMultiEdit(m_ParameterInfo, m_DeviceInfo)
            objEdit.WellUseCheckState = CheckState.Indeterminate
            objEdit.SearchKeyValue = objFirst.SearchKey
            objEdit.ReferData = objFirst.ReferLicence.Copy
            If objEdit.ShowDialog() <> DialogResult.OK Then Exit Sub

            For Each objItem As ListViewItem In lstAbbr.SelectedItems
                Dim intIndex As Integer = CInt(objItem.Tag)
                Dim objEditAbbr As DataAddress.CAbbr = AbbrCollection(intIndex).Copy
                ' Only the fields the user set in the dialog are overwritten; every other field
                ' keeps each entry's own value.
                If objEdit.WellUseCheckState <> CheckState.Indeterminate Then
                    ' Lower-cased so that the comparison with "true" in GetItemData matches.
                    objEditAbbr.WellUse = objEdit.WellUseValue.ToString.ToLower
                End If
                If objEdit.chkSearchKey_Acs.Checked Then objEditAbbr.SearchKey = objEdit.SearchKeyValue
                If objEdit.chkRefer_Acs.Checked Then objEditAbbr.ReferLicence = objEdit.ReferData.Copy
                ApplyEdit(intIndex, objEditAbbr)
            Next
        End Using
    End Sub

    ''' <summary>
    ''' 削除: the entries are cleared and taken out of the groups and program keys that use them. An
    ''' entry read from the device is marked Delete, one added in this session becomes an empty
    ''' slot again.
    ''' </summary>
    Private Sub btnDelete_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete_Acs.Click
        ' Nothing is changed unless the user answers Yes.
        If myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem") <> DialogResult.Yes Then Exit Sub

        Dim arlDeleteNo As New ArrayList
        For Each objItem As ListViewItem In lstAbbr.SelectedItems
            Dim intIndex As Integer = CInt(objItem.Tag)
            If AbbrCollection(intIndex).IsEntry Then
                ' The number is collected before DeleteEntry resets the slot with SetDefault.
                arlDeleteNo.Add(AbbrCollection(intIndex).AbbrNo)
                CProgramKey.RemoveAbbrData(m_DeviceInfo.DeviceData.Address.ProgramKeyCollection, AbbrCollection(intIndex).AbbrNo)
                DeleteEntry(intIndex)
            End If
        Next
        ' Groups are cleaned once, after the loop, with all deleted numbers together.
        CGroupAbbr.RemoveAbbrData(m_DeviceInfo.DeviceData.Address.GroupAbbrCollection, arlDeleteNo, _
                                  m_DeviceInfo.DeviceData.Address.ProgramKeyCollection, _
                                  m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi)
        m_ParameterInfo.UpdateListViewByDeleteSpeedDial()

        DispSelectedItems()
        Me.SetButtonsEnabled()
        lstAbbr.Focus()
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False)
    End Sub

    Friend Sub DeleteEntry(ByVal intIndex As Integer)
        With AbbrCollection(intIndex)
            .SetDefault(False)
            ' Decided by the same slot in DeviceDataB02: an entry there makes the slot Delete,
            ' otherwise it becomes EmptyCanPaste.
            If m_DeviceInfo.DeviceDataB02.Address.AbbrCollection(intIndex).IsEntry Then
                .EditFlag = CEnumDefine.EEditFlag.Delete
            Else
                .EditFlag = CEnumDefine.EEditFlag.EmptyCanPaste
            End If
        End With
    End Sub

    ''' <summary>コピー: the selected entries go to the clipboard.</summary>
    Private Sub btnCopy_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy_Acs.Click
        Dim objCopy As New DataAddress.CAbbrCollection
        For Each objItem As ListViewItem In lstAbbr.SelectedItems
            ' Empty slots are skipped; only entries are put on the clipboard, each through Copy.
            If AbbrCollection(CInt(objItem.Tag)).IsEntry Then objCopy.Add(AbbrCollection(CInt(objItem.Tag)).Copy)
        Next
        m_ParameterInfo.FDeviceView.ClipBoardCopyAbbr(objCopy)
        Me.SetButtonsEnabled()
    End Sub

    ''' <summary>
    ''' 貼り付け: the clipboard entries this device can take fill the empty slots from the selected
    ''' row on.
    ''' </summary>
    Private Sub btnPaste_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPaste_Acs.Click
        Dim objPaste As DataAddress.CAbbrCollection
        With m_ParameterInfo.FDeviceView
            ' GetPasteEnableData keeps only the clipboard entries this device can take; that
            ' filtered count is what has to fit.
            objPaste = CAbbr.GetPasteEnableData(.ClipBoardDeviceManagementInfo(), .ClipBoardPasteAbbr(), m_DeviceInfo, m_DeviceManagementInfo, m_ParameterInfo)
        End With
        ' Example: 3 entries to paste but 2 empty slots from the selected row on gives the error
        ' and nothing is pasted.
        If objPaste.Count > GetLaterEmptyCount4Imports() Then
            myMessageBox.ShowErrorMsg("Message_Limit_Over", "")
            Exit Sub
        End If
        ' The list is rebuilt with blnImport True so the selected row stays where it was.
        CAbbr.AddressAbbr(objPaste, AbbrCollection, GetSelectRow(), m_ParameterInfo.IsSupportPrefixSuffix(m_DeviceInfo))
        DispListView(True)
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False)
    End Sub

    ''' <summary>
    ''' 検索: selects the next entry after the selected row whose name or destination holds the
    ''' search text, starting again from the top after the last row.
    ''' </summary>
    Private Sub btnFind_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind_AcsD.Click
        Dim strFind As String = txtFilter.Text.Trim
        If strFind = "" Then
            txtFilter.Focus()
            Exit Sub
        End If
        ' -1 when nothing is selected, so the search then starts at row 0.
        Dim intStart As Integer = GetSelectRow()
        For n As Integer = 1 To AbbrCollection.Count
            ' Example: 100 slots with row 98 selected checks rows 99, 0, 1, … and row 98 last.
            ' With an empty collection the loop does not run and the message is shown.
            Dim intIndex As Integer = (intStart + n) Mod AbbrCollection.Count
            With AbbrCollection(intIndex)
                If .IsEntry AndAlso (.Name.IndexOf(strFind, StringComparison.CurrentCultureIgnoreCase) >= 0 _
                    OrElse m_ParameterInfo.GetAddressPhone(.SendConfiguration.AddressInfo).IndexOf(strFind, StringComparison.CurrentCultureIgnoreCase) >= 0) Then
                    SetFocusRow(intIndex)
                    lstAbbr.Focus()
                    Exit Sub
                End If
            End With
        Next
        myMessageBox.ShowConfirmMsg("Message_FoundNoEntry", MessageBoxButtons.OK)
    End Sub

    ''' <summary>番号変更: moves the selected entry to another number (FAbbrNoChange).</summary>
    Private Sub btnChangeNo_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeNo_AcsD.Click
        Dim intIndex As Integer = CInt(lstAbbr.SelectedItems(0).Tag)
        ' The dialog gets the collection itself and a copy of the entry; on OK the list is rebuilt
        ' with blnImport False, so the first row is selected, and on cancel nothing is redrawn.
        Using objChange As New GUI.Common.FAbbrNoChange(AbbrCollection, AbbrCollection(intIndex).Copy, m_DeviceInfo, m_ParameterInfo, "data/ABU2_addressEdit.html")
            If objChange.ShowDialog() = DialogResult.OK Then
                DispListView(False)
                m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False)
            End If
        End Using
    End Sub
#End Region

End Class
End Namespace
