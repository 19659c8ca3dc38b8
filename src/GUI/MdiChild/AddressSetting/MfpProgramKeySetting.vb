Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common
Imports DataAddress = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address

Namespace GUI.MdiChild.AddressSetting
''' <summary>
''' プログラム宛先一覧: the program keys of the device. Editing an empty key asks for its send
''' group and send mode first (FSelectMode); the key is edited in ProgramKey.FSingleEdit, its scan
''' and communication details in the dialogs that one opens. Several selected keys take one refer
''' permission together (FSelectReferMulti).
''' </summary>
Partial Public Class MfpProgramKeySetting
    Inherits AbstractMfpView

#Region " メンバー変数 "
    ''' <summary>
    ''' Used for the delete question, the paste limit error and the search result.
    ''' </summary>
    Private myMessageBox As CMessageBox

    ''' <summary>Program keys copied in this window, pasted into empty slots of the list.</summary>
    Private Shared myClipProgramKey As New DataAddress.CProgramKeyCollection
#End Region

#Region " コンストラクタ "
    Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As v4.DataObjectV511s.CDevice, ByVal _ParameterInfo As CParameterInfo)
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        ' この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' myInit must run after InitializeComponent, because it styles controls the designer code
        ' makes.
        Me.myInit()
    End Sub
#End Region

#Region "[Method]ビュー生成・設定"
    Private Sub myInit()
        myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)

        CFormUtility.SetControlStyle(Me, Me.ToolTip1)
        CFormUtility.SetResourceContext(Me, Me.EditContextMenu)
        CFormUtility.SetListViewStyle(Me.lstProgram, Me.EditContextMenu, Nothing, True)
        ' The columns come from ProgramKeyListColumn, which SetListViewItem and DispListView also
        ' walk, so cells and header columns line up.
        CProgramKey.ResetListColumns(m_ParameterInfo.ProgramKeyListColumn, Me.lstProgram)
    End Sub

    ''' <summary>
    ''' Read from m_DeviceInfo on every use, so elements replaced by ApplyEdit are what later reads
    ''' see.
    ''' </summary>
    Private ReadOnly Property ProgramKeyCollection() As DataAddress.CProgramKeyCollection
        Get
            Return m_DeviceInfo.DeviceData.Address.ProgramKeyCollection
        End Get
    End Property

    ''' <summary>
    ''' Maps a column's ItemNo to the cell text for one key; an ItemNo not handled here gives an
    ''' empty cell.
    ''' </summary>
    Private Function GetItemData(ByVal objProgramKey As DataAddress.CProgramKey, ByVal intItemNo As Integer) As String
        With objProgramKey
            Select Case intItemNo
                Case CProgramKey.SUBITEM_EDIT_MODE
                    Return m_ParameterInfo.GetStatusMessage(.EditFlag)
                Case CProgramKey.SUBITEM_NUMBER
                    Return .DispKeyNo
                Case CProgramKey.SUBITEM_NAME
                    Return .Name
                Case CProgramKey.SUBITEM_SEND_MODE
                    ' An empty slot shows no send mode or address, so SendConfiguration is read
                    ' only for registered keys.
                    If Not .IsEntry Then Return ""
                    Return m_ParameterInfo.GetSendModeNameProgramKey(.SendConfiguration.AddressInfo.SendMode, True)
                Case CProgramKey.SUBITEM_ADDRESS
                    If Not .IsEntry Then Return ""
                    ' The address text is built with the same device's speed dial and group
                    ' collections passed along.
                    Return m_ParameterInfo.GetAddressPhone(.SendConfiguration.AddressInfo, m_DeviceInfo.DeviceData.Address.AbbrCollection, m_DeviceInfo.DeviceData.Address.GroupAbbrCollection)
                Case Else
                    Return ""
            End Select
        End With
    End Function

    ''' <summary>
    ''' Cell 0 always takes column 0; the other cells take only visible columns, counted by p. With
    ''' five columns and column 3 hidden, cells 0 to 3 take columns 0, 1, 2 and 4. The row needs
    ''' exactly the cells DispListView added for the same list.
    ''' </summary>
    Private Sub SetListViewItem(ByVal objItem As ListViewItem, ByVal objProgramKey As DataAddress.CProgramKey)
        Dim p As Integer = 0
        objItem.SubItems(0).Text = GetItemData(objProgramKey, m_ParameterInfo.ProgramKeyListColumn(0).ItemNo)
        For i As Integer = 1 To m_ParameterInfo.ProgramKeyListColumn.Count - 1
            If m_ParameterInfo.ProgramKeyListColumn(i).ColumnVisible Then
                p += 1
                objItem.SubItems(p).Text = GetItemData(objProgramKey, m_ParameterInfo.ProgramKeyListColumn(i).ItemNo)
            End If
        Next
    End Sub

    ''' <summary>
    ''' One row per slot, empty ones included, added in collection order so a row's index equals its
    ''' Tag.
    ''' </summary>
    Public Sub DispListView()
        Me.Cursor = Cursors.WaitCursor
        With Me.lstProgram
            .BeginUpdate()
            .Items.Clear()
            For intIndex As Integer = 0 To ProgramKeyCollection.Count - 1
                Dim objItem As ListViewItem = .Items.Add("")
                For i As Integer = 1 To m_ParameterInfo.ProgramKeyListColumn.Count - 1
                    ' One blank cell per visible column after the first, the cells SetListViewItem
                    ' fills.
                    If m_ParameterInfo.ProgramKeyListColumn(i).ColumnVisible Then objItem.SubItems.Add("")
                Next
                ' Tag is the position in ProgramKeyCollection.
                objItem.Tag = intIndex
                SetListViewItem(objItem, ProgramKeyCollection(intIndex))
            Next
            .EndUpdate()
            ' Selecting the first row makes SelectedIndexChanged update the buttons;
            ' SetButtonsEnabled is also called below for an empty list.
            If .Items.Count > 0 Then .Items(0).Selected = True
        End With
        GetDataCount()
        Me.SetButtonsEnabled()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Rewrites every row in place, keeping the selection (after another view changed the data).
    ''' </summary>
    Public Sub ReDispListView()
        ' Rewrites texts only; the rows and their Tags stay as DispListView made them.
        For Each objItem As ListViewItem In lstProgram.Items
            SetListViewItem(objItem, ProgramKeyCollection(CInt(objItem.Tag)))
        Next
        Me.SetButtonsEnabled()
    End Sub

    ''' <summary>Shows and returns the number of registered groups.</summary>
    Public Function GetDataCount() As Integer
        ' Only intEntry is used: 20 registered keys in 50 slots show "20 / 50".
        Dim intEntry, intEmpty, intError As Integer
        CProgramKey.DataCount(ProgramKeyCollection, intEntry, intEmpty, intError)
        lblProgramItemCount.Text = intEntry.ToString & " / " & ProgramKeyCollection.Count.ToString
        Return intEntry
    End Function

    ''' <summary>
    ''' -1 with no selection; the row index serves as a collection position because rows are added
    ''' in collection order.
    ''' </summary>
    Private Function GetSelectRow() As Integer
        If lstProgram.SelectedItems.Count = 0 Then Return -1
        Return lstProgram.SelectedItems(0).Index
    End Function
#End Region

#Region "[Method]ボタン状態"
    Public Sub SetButtonsEnabled()
        Dim intSelected As Integer = lstProgram.SelectedItems.Count
        Dim blnEntry As Boolean = False
        Dim blnAllEntry As Boolean = True
        ' blnEntry becomes True if any selected key is registered, blnAllEntry False if any
        ' selected slot is empty. Example: three rows with one empty allow delete and copy but not
        ' edit.
        For Each objItem As ListViewItem In lstProgram.SelectedItems
            If ProgramKeyCollection(CInt(objItem.Tag)).IsEntry Then blnEntry = True Else blnAllEntry = False
        Next

        ' One row opens the single edit (an empty one adds a key); several rows, all registered,
        ' open the refer permission for all of them.
        Dim blnEdit As Boolean = (intSelected = 1) OrElse (intSelected > 1 AndAlso blnAllEntry)
        ' Paste needs one row to start from and a non-empty clipboard.
        Dim blnPaste As Boolean = (intSelected = 1) AndAlso myClipProgramKey.Count > 0
        btnEdit_AcsD.Enabled = blnEdit
        ctmEdit.Enabled = blnEdit
        btnDelete_Acs.Enabled = blnEntry
        ctmDelete.Enabled = blnEntry
        btnCopy_Acs.Enabled = blnEntry
        ctmCopy.Enabled = blnEntry
        btnPaste_Acs.Enabled = blnPaste
        ctmPaste.Enabled = blnPaste

        With m_ParameterInfo.FDeviceView
            .mnuEditModify.Enabled = blnEdit
            .mnuEditRemove.Enabled = blnEntry
            .mnuEditCopy.Enabled = blnEntry
            .mnuEditPaste.Enabled = blnPaste
            ' Search does not depend on the selection, so it stays on.
            .mnuEditSearch.Enabled = True
        End With
    End Sub
#End Region

#Region "[Event] イベント処理"
    Private Sub MfpProgramKeySetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The list is filled on Load, after the constructor has set the columns up.
        Me.DispListView()
    End Sub

    Private Sub lstProgram_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstProgram.SelectedIndexChanged
        Me.SetButtonsEnabled()
    End Sub

    Private Sub lstProgram_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstProgram.DoubleClick
        ' Edits only when the button allows it: one row, or several registered rows, which open
        ' the refer permission.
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
    ''' 編集: a new key first takes its send group and mode in FSelectMode, then the key is edited
    ''' in FSingleEdit; several keys open FSelectReferMulti.
    ''' </summary>
    Private Sub btnEdit_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit_AcsD.Click
        ' Several rows go to the refer permission; SetButtonsEnabled enables that only when all of
        ' them are registered.
        If lstProgram.SelectedItems.Count > 1 Then
            EditReferMulti()
            Exit Sub
        End If
        If lstProgram.SelectedItems.Count <> 1 Then Exit Sub
        Dim intIndex As Integer = CInt(lstProgram.SelectedItems(0).Tag)
        ' The dialogs work on a copy, so cancelling leaves the slot untouched.
        Dim objEditProgramKey As DataAddress.CProgramKey = ProgramKeyCollection(intIndex).Copy

        ' For an empty slot FSelectMode runs first; cancelling it skips FSingleEdit.
        If Not objEditProgramKey.IsEntry Then
            Using objSelect As New GUI.Setting.Address.ProgramKey.FSelectMode(m_ParameterInfo, m_DeviceInfo)
                objSelect.EditProgramKey = objEditProgramKey
                If objSelect.ShowDialog() <> DialogResult.OK Then Exit Sub
                objEditProgramKey = objSelect.EditProgramKey
            End Using
        End If

        Using objEdit As New GUI.Setting.Address.ProgramKey.FSingleEdit(m_ParameterInfo, m_DeviceInfo)
            objEdit.EditProgramKey = objEditProgramKey
            ' The dialog also gets a copy of the key at the same position in DeviceDataB02, the
            ' data btnDelete_Acs checks to tell keys read from the device from keys added.
            objEdit.OriginalProgramKey = m_DeviceInfo.DeviceDataB02.Address.ProgramKeyCollection(intIndex).Copy
            ' Exit Sub inside Using still disposes the dialog; nothing else is refreshed on
            ' cancel.
            If objEdit.ShowDialog() <> DialogResult.OK Then Exit Sub
            ApplyEdit(intIndex, objEdit.EditProgramKey)
        End Using

        ' The row is redrawn from the collection, and the count changes when an empty slot became
        ' a key.
        SetListViewItem(lstProgram.SelectedItems(0), ProgramKeyCollection(intIndex))
        GetDataCount()
        Me.SetButtonsEnabled()
        lstProgram.Focus()
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False)
    End Sub

    ''' <summary>
    ''' The refer permission chosen in FSelectReferMulti, which starts from the first selected
    ''' key's, goes to every selected key: its use and the chosen group or level (the other value
    ''' stays as it was).
    ''' </summary>
    Private Sub EditReferMulti()
        ' The dialog starts from the first selected key's setting: its ReferGroupNo when
        ' UseReferLicence is "Group", otherwise its ReferPossibleLevel.
        Dim objFirst As DataAddress.CProgramKey = ProgramKeyCollection(CInt(lstProgram.SelectedItems(0).Tag))
        Dim strReferConfig As String = objFirst.ReferLicence.ReferPossibleLevel
        If objFirst.ReferLicence.UseReferLicence = "Group" Then strReferConfig = objFirst.ReferLicence.ReferGroupNo

        Using objRefer As New GUI.Setting.Address.UserControl.FSelectReferMulti(m_DeviceInfo, objFirst.ReferLicence.UseReferLicence, strReferConfig, m_ParameterInfo)
            ' On cancel no key changes and the tree is not updated.
            If objRefer.ShowDialog() <> DialogResult.OK Then Exit Sub
            For Each objItem As ListViewItem In lstProgram.SelectedItems
                Dim intIndex As Integer = CInt(objItem.Tag)
                ' Each key is changed on a copy and put back through ApplyEdit, so its flag is set
                ' as for a single edit.
                Dim objEditProgramKey As DataAddress.CProgramKey = ProgramKeyCollection(intIndex).Copy
                With objEditProgramKey.ReferLicence
                    .UseReferLicence = objRefer.UseReferLicence
                    If .UseReferLicence = "Group" Then
                        .ReferGroupNo = objRefer.ReferGroupNo
                    Else
                        .ReferPossibleLevel = objRefer.ReferPossibleLevel
                    End If
                End With
                ApplyEdit(intIndex, objEditProgramKey)
                SetListViewItem(objItem, ProgramKeyCollection(intIndex))
            Next
        End Using

        Me.SetButtonsEnabled()
        lstProgram.Focus()
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False)
    End Sub

    ''' <summary>
    ''' A slot without a key, or one added in this session, becomes Add; any other UnchangedEdit
    ''' (the flag CProgramKey reads as edited).
    ''' </summary>
    Private Sub ApplyEdit(ByVal intIndex As Integer, ByVal objEditProgramKey As DataAddress.CProgramKey)
        Dim objOld As DataAddress.CProgramKey = ProgramKeyCollection(intIndex)
        ' Example: a key read from the device and edited becomes UnchangedEdit; a key pasted into
        ' an empty slot, or added and then edited again, stays Add.
        If Not objOld.IsEntry OrElse objOld.EditFlag = CEnumDefine.EEditFlag.Add Then
            objEditProgramKey.EditFlag = CEnumDefine.EEditFlag.Add
        Else
            objEditProgramKey.EditFlag = CEnumDefine.EEditFlag.UnchangedEdit
        End If
        ' The copy replaces the element, so the row refresh that follows reads the edited key.
        ProgramKeyCollection(intIndex) = objEditProgramKey
    End Sub

    ''' <summary>
    ''' 削除: a key read from the device is cleared and marked Delete, one added in this session
    ''' becomes an empty slot again (AddDelete).
    ''' </summary>
    Private Sub btnDelete_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete_Acs.Click
        ' Nothing changes unless the user answers Yes.
        If myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem") <> DialogResult.Yes Then Exit Sub

        For Each objItem As ListViewItem In lstProgram.SelectedItems
            Dim objProgramKey As DataAddress.CProgramKey = ProgramKeyCollection(CInt(objItem.Tag))
            If objProgramKey.IsEntry Then
                ' The key is reset in place in the live collection before its flag is set.
                objProgramKey.SetDefault(False)
                ' The choice goes by the key at the same position in DeviceDataB02, not by the
                ' current flag, so a read key that was edited (UnchangedEdit) still becomes
                ' Delete.
                If m_DeviceInfo.DeviceDataB02.Address.ProgramKeyCollection(CInt(objItem.Tag)).IsEntry Then
                    objProgramKey.EditFlag = CEnumDefine.EEditFlag.Delete
                Else
                    objProgramKey.EditFlag = CEnumDefine.EEditFlag.AddDelete
                End If
            End If
            ' Empty slots in the selection are passed over but still redrawn.
            SetListViewItem(objItem, objProgramKey)
        Next
        GetDataCount()
        Me.SetButtonsEnabled()
        lstProgram.Focus()
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False)
    End Sub

    Private Sub btnCopy_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy_Acs.Click
        ' A new collection replaces the clipboard, so each copy drops what was copied before;
        ' being Shared, it is one clipboard for every instance of this class.
        myClipProgramKey = New DataAddress.CProgramKeyCollection
        For Each objItem As ListViewItem In lstProgram.SelectedItems
            ' Only registered keys are copied, each as a Copy, so later edits in the list do not
            ' change the clipboard.
            If ProgramKeyCollection(CInt(objItem.Tag)).IsEntry Then myClipProgramKey.Add(ProgramKeyCollection(CInt(objItem.Tag)).Copy)
        Next
        Me.SetButtonsEnabled()
    End Sub

    ''' <summary>
    ''' 貼り付け: the copied keys fill the empty slots from the selected row on, as new keys.
    ''' </summary>
    Private Sub btnPaste_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPaste_Acs.Click
        ' Paste is enabled only with one row selected, so the scan starts at that row.
        Dim intRow As Integer = GetSelectRow()
        For Each objClip As DataAddress.CProgramKey In myClipProgramKey
            ' Registered slots are skipped, so pasting never overwrites a key.
            While intRow < ProgramKeyCollection.Count AndAlso ProgramKeyCollection(intRow).IsEntry
                intRow += 1
            End While
            ' Example: 50 slots, the scan at 48 and three keys in the clipboard with 48 and 49
            ' empty: two are pasted, the third shows Message_Limit_Over and the loop stops,
            ' keeping the two.
            If intRow >= ProgramKeyCollection.Count Then
                myMessageBox.ShowErrorMsg("Message_Limit_Over", "")
                Exit For
            End If
            Dim objNew As DataAddress.CProgramKey = objClip.Copy
            ' The pasted key takes the target slot's KeyNo, not the number of the key it was
            ' copied from.
            objNew.KeyNo = ProgramKeyCollection(intRow).KeyNo
            ' The target slot is empty, so ApplyEdit marks the pasted key Add.
            ApplyEdit(intRow, objNew)
            intRow += 1
        Next
        ' All rows are rewritten, since the pasted keys can be anywhere below the selection.
        ReDispListView()
        GetDataCount()
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False)
    End Sub

    ''' <summary>検索: the next key after the selected row whose name holds the search text.</summary>
    Private Sub btnFind_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind_AcsD.Click
        ' Trim makes a text of only spaces count as empty, which just moves focus to the box.
        Dim strFind As String = txtFilter.Text.Trim
        If strFind = "" Then
            txtFilter.Focus()
            Exit Sub
        End If
        Dim intStart As Integer = GetSelectRow()
        For n As Integer = 1 To ProgramKeyCollection.Count
            ' Each slot is checked once, the selected row last: with 50 slots and row 49 selected
            ' the order is 0, 1, ..., 49; with no selection intStart is -1 and the search starts
            ' at 0; with no slots the loop does not run, so Mod never divides by zero.
            Dim intIndex As Integer = (intStart + n) Mod ProgramKeyCollection.Count
            ' Only registered keys match, by a case-insensitive substring test in the current
            ' culture.
            If ProgramKeyCollection(intIndex).IsEntry AndAlso ProgramKeyCollection(intIndex).Name.IndexOf(strFind, StringComparison.CurrentCultureIgnoreCase) >= 0 Then
                lstProgram.SelectedItems.Clear()
                lstProgram.Items(intIndex).Selected = True
                lstProgram.EnsureVisible(intIndex)
                lstProgram.Focus()
                Exit Sub
            End If
        Next
        ' Reached only when no slot matched.
        myMessageBox.ShowConfirmMsg("Message_FoundNoEntry", MessageBoxButtons.OK)
    End Sub
#End Region

End Class
End Namespace
