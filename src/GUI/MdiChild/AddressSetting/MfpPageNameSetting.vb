' Shows the program-key page names from a device's address data in a list view, one row per page,
' with its status, key range and name. It lets the user rename one page through a dialog or mark
' selected pages as deleted. DispListView builds every row and stores each entry's list position
' in the row's Tag, and DispListViewItem later rewrites a single row from that entry. Mouse, key
' and double-click events on the list call SetButtonsEnabled, which keeps the Edit and Delete
' buttons, the context menu items and the parent view's menu items in step. Edit and delete both
' change EditFlag on entries of DeviceData, and then ask m_ParameterInfo to refresh the tree.
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.SubjectContext
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Validater
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility.CSubjectContent
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.ColumnDefine.eColName
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement

Namespace GUI.MdiChild.AddressSetting
Public Class MfpPageNameSetting
    Inherits AbstractMfpView

    ''' <summary>
    ''' Image indexes that GetImageIndex picks from the flags and entry state of a page name.
    ''' </summary>
    Private Const IMAGE_INDEX_REGISTED As Integer = 0
    Private Const IMAGE_INDEX_DELETE As Integer = 1
    Private Const IMAGE_INDEX_NO_ENTRY As Integer = 2

    Private myMessageBox As CMessageBox

    ''' <summary>
    ''' The base constructor runs first because myInit reads m_ParameterInfo. InitializeComponent
    ''' must run before myInit, which styles lstTitle, ToolTip1 and EditContextMenu.
    ''' </summary>
    Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As CDevice, ByVal _ParameterInfo As CParameterInfo)
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
        InitializeComponent()
        myInit()

    End Sub

    ''' <summary>
    '''     Initial.
    ''' </summary>
    Private Sub myInit()
        myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)

        CFormUtility.SetControlStyle(Me, ToolTip1)
        CFormUtility.SetResourceContext(Me, EditContextMenu)
        InitListView()

        ' Each of these three handlers ends by calling SetButtonsEnabled, so the buttons follow
        ' every change of selection.
        AddHandler lstTitle.MouseUp, AddressOf lstTitle_MouseUp
        AddHandler lstTitle.KeyUp, AddressOf lstTitle_KeyUp
        AddHandler lstTitle.DoubleClick, AddressOf lstTitle_DoubleClick
    End Sub

    ''' <summary>
    '''     Initial ListView.
    ''' </summary>
    Private Sub InitListView()
        CFormUtility.SetListViewStyle(lstTitle, EditContextMenu, imgState, True)

        ' Columns come from PageNameListColumn. DispListView and DispListViewItem read the same
        ' definitions, so the rows line up with these columns.
        ResetListColumns(m_ParameterInfo.PageNameListColumn, lstTitle)
    End Sub

    ''' <summary>
    '''     Get content of item in list view.
    ''' </summary>
    Private Function GetItemData(ByVal objPageNameSetting As CProgramPageName, ByVal intItemNo As Integer) As String

        ' Maps a column's item number to the text for one page. An unknown item number yields an
        ' empty string.
        Select Case intItemNo

            Case eCol_PageName_Status
                Return m_ParameterInfo.GetStatusMessage(objPageNameSetting.EditFlag)

            Case eCol_PageName_FromTo
                Dim intTo As Integer
                Dim intPageIndex As Integer = CInt(objPageNameSetting.Index)
                Dim intMaxPageNameKeyNum As Integer = CInt(m_DeviceInfo.DeviceData.Address.ProgramPageNameInf.ProgramKeyPerPage)
                ' Index is the 1-based page number. With ProgramKeyPerPage = 10 and page 3, the
                ' range is 21 to 30.
                Dim intFrom As Integer = (intPageIndex - 1) * intMaxPageNameKeyNum + 1

                intTo = intMaxPageNameKeyNum * intPageIndex
                ' The last page is capped at the highest configured key. With MaxValue = 25, page
                ' 3 shows "021 - 025 ".
                If (intTo > CInt(m_DeviceInfo.DeviceData.Address.ProgramKeyConfiguration.MaxValue)) Then
                    intTo = CInt(m_DeviceInfo.DeviceData.Address.ProgramKeyConfiguration.MaxValue)
                End If

                ' Both ends are zero-padded to three digits. Larger numbers are not cut.
                Dim strFromTo As String = intFrom.ToString.PadLeft(3, "0"c) + " - " + intTo.ToString.PadLeft(3, "0"c)
                strFromTo &= Space(1)

                Return strFromTo

            Case eCol_PageName_Name
                Return objPageNameSetting.Name

            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    '''     Get Index of images in list view.
    ''' </summary>
    Private Function GetImageIndex(ByVal objPageNameSetting As CProgramPageName) As Integer
        ' A MOD flag shows the no-entry icon and a DEL flag shows the delete icon. For any other
        ' flag, IsEntry decides between the registered and no-entry icons.
        Dim intReturnVal As Integer = IMAGE_INDEX_NO_ENTRY

        With objPageNameSetting
            Select Case .EditFlag
                Case CEnumDefine.EEditFlag.MOD
                    intReturnVal = IMAGE_INDEX_NO_ENTRY
                Case CEnumDefine.EEditFlag.DEL
                    intReturnVal = IMAGE_INDEX_DELETE
                Case Else
                    Select Case .IsEntry
                        Case False
                            intReturnVal = IMAGE_INDEX_NO_ENTRY
                        Case True
                            intReturnVal = IMAGE_INDEX_REGISTED
                    End Select
            End Select
        End With

        Return intReturnVal
    End Function

    ''' <summary>
    '''     Display values in the listview for all field.
    ''' </summary>
    Public Sub DispListView()
        Me.Cursor = Cursors.WaitCursor

        With lstTitle
            .BeginUpdate()
            .Items.Clear()
            ' The sorter is removed before filling, so rows appear in the same order as
            ' ProgramPageNameList.
            .ListViewItemSorter = Nothing

            Dim col As Integer
            Dim item As ListViewItem
            For Each objPageNameSetting As CProgramPageName In m_DeviceInfo.DeviceData.Address.ProgramPageNameInf.ProgramPageNameList

                ' The first column always gets the status text, so the loop below starts at
                ' definition 1.
                item = .Items.Add(GetItemData(objPageNameSetting, eCol_PageName_Status), GetImageIndex(objPageNameSetting))
                With item
                    ' Hidden columns get no subitem, so subitem positions count visible columns
                    ' only. DispListViewItem relies on this same count.
                    For col = 1 To m_ParameterInfo.PageNameListColumn.Count - 1
                        If m_ParameterInfo.PageNameListColumn(col).ColumnVisible Then
                            .SubItems.Add(GetItemData(objPageNameSetting, m_ParameterInfo.PageNameListColumn(col).ItemNo))
                        End If
                    Next
                    ' The code treats Index - 1 as the entry's position in ProgramPageNameList.
                    ' For example, page Index 1 is stored as Tag 0. GetObjectIndex reads this back
                    ' to find the entry behind a row.
                    .Tag = CInt(objPageNameSetting.Index) - 1
                End With

            Next
            .EndUpdate()

            ' Items were just cleared, so nothing is selected here. The first row is therefore
            ' selected whenever the list has rows.
            If .Items.Count > 0 AndAlso .SelectedItems.Count = 0 Then
                .Items.Item(0).Selected = True
            End If
        End With

        ' The buttons are synced after the selection set above.
        Call SetButtonsEnabled()

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    '''     Display one item in the listview.
    ''' </summary>
    Private Sub DispListViewItem(ByVal objListViewItem As ListViewItem)
        Dim col As Integer
        Dim intSubItemIndex As Integer
        ' Only rewrites the image and the existing subitem texts. The row must have been built by
        ' DispListView with the same visible columns, or the subitem index runs past the end.
        Dim objPageNameSetting As CProgramPageName = Me(GetObjectIndex(objListViewItem))

        With objListViewItem
            .ImageIndex = GetImageIndex(objPageNameSetting)
            With .SubItems
                intSubItemIndex = 0
                .Item(intSubItemIndex).Text = GetItemData(objPageNameSetting, eCol_PageName_Status)

                For col = 1 To m_ParameterInfo.PageNameListColumn.Count - 1
                    If m_ParameterInfo.PageNameListColumn(col).ColumnVisible Then
                        intSubItemIndex += 1
                        .Item(intSubItemIndex).Text = GetItemData(objPageNameSetting, m_ParameterInfo.PageNameListColumn(col).ItemNo)
                    End If
                Next
            End With
        End With
    End Sub

    ''' <summary>
    '''     Get object by object index.
    ''' </summary>
    Default Friend Property [GetObject](ByVal intObjectIndex As Integer) As CProgramPageName
        Get
            ' Indexes the working DeviceData list by zero-based position. Me(i) elsewhere in the
            ' class goes through this property.
            Return m_DeviceInfo.DeviceData.Address.ProgramPageNameInf.ProgramPageNameList.Item(intObjectIndex)
        End Get
        Set(ByVal Value As CProgramPageName)
            m_DeviceInfo.DeviceData.Address.ProgramPageNameInf.ProgramPageNameList.Item(intObjectIndex) = Value
        End Set
    End Property

    ''' <summary>
    '''     Get Object index at selected listviewItem.
    ''' </summary>
    Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) As Integer
        ' The Tag was set in DispListView.
        Return CInt(intListViewItem.Tag)
    End Function

    ''' <summary>
    '''     Get selected object.
    ''' </summary>
    Private Function SelectedObject(ByVal intSelectedIndex As Integer) As CProgramPageName
        ' intSelectedIndex is a position within SelectedItems, not within the page list. The
        ' result is Nothing when no row is selected.
        Dim intObjectIndex As Integer
        intObjectIndex = SelectedObjectIndex(intSelectedIndex)

        If intObjectIndex < 0 Then
            Return Nothing
        End If
        Return Me(intObjectIndex)
    End Function

    ''' <summary>
    '''     Get index of selected object.
    ''' </summary>
    Private Function SelectedObjectIndex(ByVal intSelectedIndex As Integer) As Integer
        If lstTitle.SelectedItems.Count = 0 Then
            Return -1
        End If
        Return GetObjectIndex(lstTitle.SelectedItems(intSelectedIndex))
    End Function

#Region "Event"

    ''' <summary>
    '''     Load window.
    ''' </summary>
    Private Sub MfpPageNameSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        DispListView()
    End Sub

    ''' <summary>
    '''     Set state of buttons.
    ''' </summary>
    Public Sub SetButtonsEnabled()
        With lstTitle
            Select Case .SelectedItems.Count
                Case 0
                    SetEnabledEditButton(False)
                    SetEnabledDeleteButton(False)
                Case 1
                    ' With exactly one row selected, SelectedObject(0) always returns an entry.
                    ' Editing is allowed, and deleting only when that entry's IsExist is true.
                    With SelectedObject(0)
                        SetEnabledEditButton(True)

                        If .IsExist() Then
                            SetEnabledDeleteButton(True)
                        Else
                            SetEnabledDeleteButton(False)
                        End If
                    End With
                ' The edit dialog works on a single entry, so editing is off for multiple rows.
                ' Delete stays on if any selected entry is registered.
                Case Else
                    SetEnabledEditButton(False)
                    SetEnabledDeleteButton(isEnableDeleteButton())
            End Select
        End With
    End Sub

    ''' <summary>
    '''     MenuItem(Edit): Set Enabled Button.
    ''' </summary>
    Private Sub SetEnabledEditButton(ByVal blnEnabled As Boolean)
        btnEdit_AcsD.Enabled = blnEnabled
        ctmEdit.Enabled = blnEnabled
        ' The parent device view's Modify menu item follows the same state as the Edit button.
        m_ParameterInfo.FDeviceView.mnuEditModify.Enabled = blnEnabled
    End Sub

    ''' <summary>
    '''     MenuItem(Delete): Set Enabled Button and context menu.
    ''' </summary>
    Private Sub SetEnabledDeleteButton(ByVal bEnabled As Boolean)
        btnDelete_Acs.Enabled = bEnabled
        ctmDelete.Enabled = bEnabled
        ' The parent device view's Remove menu item follows the same state as the Delete button.
        m_ParameterInfo.FDeviceView.mnuEditRemove.Enabled = bEnabled
    End Sub

    ''' <summary>
    '''     Show window to edit page name when user double click to list view.
    ''' </summary>
    Private Sub lstTitle_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        ' A double click goes through the Edit button's handler, so it behaves exactly like
        ' pressing Edit.
        btnEdit_AcsD.PerformClick()
        Call SetButtonsEnabled()

    End Sub

    ''' <summary>
    '''     Change state of buttons: KeyUp event on list view.
    ''' </summary>
    Private Sub lstTitle_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Call SetButtonsEnabled()
    End Sub

    ''' <summary>
    '''     Change state of buttons: MouseUp event on list view.
    ''' </summary>
    Private Sub lstTitle_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Call SetButtonsEnabled()
    End Sub

    ''' <summary>
    '''     The same behavior with click on Edit button.
    ''' </summary>
    Private Sub ctmEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctmEdit.Click
        btnEdit_AcsD.PerformClick()
    End Sub

    ''' <summary>
    '''     The same behavior with click on Delete button.
    ''' </summary>
    Private Sub ctmDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctmDelete.Click
        btnDelete_Acs.PerformClick()

    End Sub

    ''' <summary>
    '''     Delete selected page names.
    ''' </summary>
    Private Sub btnDelete_Acs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete_Acs.Click
        ' The prompt text is looked up by the resource key "Message_DeleteAddressItem". Nothing
        ' changes unless the user answers Yes.
        If myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem") = DialogResult.Yes Then
            Dim i As Integer
            With lstTitle
                For i = 0 To .SelectedItems.Count - 1

                    With SelectedObject(i)
                        ' Flag changes: UNDEF or NOCHG becomes DEL; NEW, SET or CHG becomes MOD.
                        ' Any other flag, such as DEL or MOD, is left as it is.
                        Select Case .EditFlag
                            Case CEnumDefine.EEditFlag.UNDEF, CEnumDefine.EEditFlag.NOCHG
                                .EditFlag = CEnumDefine.EEditFlag.DEL
                            Case CEnumDefine.EEditFlag.NEW
                                .EditFlag = CEnumDefine.EEditFlag.MOD
                            Case CEnumDefine.EEditFlag.SET, CEnumDefine.EEditFlag.CHG
                                .EditFlag = CEnumDefine.EEditFlag.MOD
                        End Select
                        ' SetDefault(False) runs on every selected entry, whatever its flag was.
                        .SetDefault(False)
                    End With

                    ' Redraws the row so its icon and status text reflect the new flag.
                    Call DispListViewItem(.SelectedItems(i))
                Next
            End With

            Call SetButtonsEnabled()

            lstTitle.Focus()
            ' The tree is refreshed so other views see the change.
            m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False)

        End If
    End Sub

    ''' <summary>
    '''     Get original page name information.
    ''' </summary>
    Private Function GetOriginalInfo(ByVal intIndex As Integer) As CProgramPageName
        ' Reads the entry at the same position, but from DeviceDataB02 rather than the working
        ' DeviceData list.
        Return m_DeviceInfo.DeviceDataB02.Address.ProgramPageNameInf.ProgramPageNameList(intIndex)
    End Function

    ''' <summary>
    '''     Show window to edit page name.
    ''' </summary>
    Private Sub btnEdit_AcsD_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEdit_AcsD.Click
        ' The dialog works on Copy() results of both lists. The working list is only changed
        ' below, after the dialog returns OK.
        Dim frmFPageNameEdit As New FPageNameEdit(m_ParameterInfo, m_DeviceInfo, DefAddress_PageName.Name)
        Dim intObjectIndex As Integer
        Dim EOriginalFlag As CEnumDefine.EEditFlag

        ' The Edit button is enabled only when exactly one row is selected, so this is that row's
        ' list position.
        intObjectIndex = SelectedObjectIndex(0)

        With frmFPageNameEdit
            .EditIndex = intObjectIndex

            ' Create new object and copy data
            .EditPageName = m_DeviceInfo.DeviceData.Address.ProgramPageNameInf.ProgramPageNameList.Copy()
            ' The dialog receives the range text shown in the list, such as "021 - 030 ".
            .PageLenge = GetItemData(m_DeviceInfo.DeviceData.Address.ProgramPageNameInf.ProgramPageNameList(intObjectIndex), eCol_PageName_FromTo)
            .OriginalPageName = m_DeviceInfo.DeviceDataB02.Address.ProgramPageNameInf.ProgramPageNameList.Copy()

            If .ShowDialog() = DialogResult.OK Then

                ' If the edited name equals the DeviceDataB02 name, the entry gets that entry's
                ' flag back. Otherwise a NOCHG flag becomes UNDEF and a MOD flag becomes NEW, and
                ' any other flag is kept.
                EOriginalFlag = GetOriginalInfo(intObjectIndex).EditFlag
                If frmFPageNameEdit.EditPageName(intObjectIndex).Name.Equals(GetOriginalInfo(intObjectIndex).Name) Then
                    Me.GetObject(intObjectIndex).EditFlag = EOriginalFlag
                Else
                    Select Case EOriginalFlag
                        Case CEnumDefine.EEditFlag.NOCHG
                            Me.GetObject(intObjectIndex).EditFlag = CEnumDefine.EEditFlag.UNDEF
                        Case CEnumDefine.EEditFlag.MOD
                            Me.GetObject(intObjectIndex).EditFlag = CEnumDefine.EEditFlag.NEW
                    End Select
                End If

                ' Only the name is taken from the dialog's list. Other edited fields in that list
                ' are dropped.
                Me.GetObject(intObjectIndex).Name = frmFPageNameEdit.EditPageName(intObjectIndex).Name
                ' The entry now counts as registered. Unless its flag is MOD or DEL, GetImageIndex
                ' will show the registered icon.
                Me.GetObject(intObjectIndex).IsEntry = True


                Call DispListViewItem(lstTitle.SelectedItems(0))

            End If

        End With

        Call SetButtonsEnabled()

        ' The dialog is a modal form created for this click only, so it is disposed here.
        frmFPageNameEdit.Dispose()
        frmFPageNameEdit = Nothing

        lstTitle.Focus()
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False)
    End Sub

    ''' <summary>
    '''     Check delete button state.
    ''' </summary>
    Private Function isEnableDeleteButton() As Boolean
        ' Uses each selected row's position in the view as the list index. Rows are added in list
        ' order with no sorter, so that position matches the list position.
        Dim i As Integer
        With lstTitle
            For i = 0 To .SelectedItems.Count - 1
                If Me(.SelectedItems(i).Index).IsEntry Then
                    Return True
                End If
            Next
        End With
        Return False
    End Function

#End Region

End Class
End Namespace
