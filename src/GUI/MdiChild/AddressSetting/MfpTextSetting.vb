' Shows the device's scan content settings as a list view and lets the user edit, delete or make
' one the default, mirroring each action in buttons, the context menu and the parent view's Edit
' menu. DispListView builds every row from ContentSettingList, and each row's Tag holds ContentNo
' - 1, which GetObject then uses as the list index. Edits go through an FContentEdit dialog that
' works on copies of the scan settings. On OK, the edit flags are worked out against the baseline
' copy held in DeviceDataB02. After each change SetButtonsEnabled recomputes the enabled states
' and UpdateTree refreshes the parent tree.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Validater
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.SubjectContext
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Common.CommonAllInOne
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine
Namespace GUI.MdiChild.AddressSetting
''' <summary>
''' Works directly on the live Scan settings of m_DeviceInfo.DeviceData, so changes made here are
''' seen by the rest of the plugin before any save.
''' </summary>
Public Class MfpTextSetting
    Inherits GUI.MdiChild.AbstractMfpView

    ''' <summary>
    ''' Indexes into the imgState image list attached in InitListView, picked per row by
    ''' GetImageIndex.
    ''' </summary>
    Private Const IMAGE_INDEX_REGISTED As Integer = 0
    Private Const IMAGE_INDEX_DELETE As Integer = 1
    Private Const IMAGE_INDEX_NO_ENTRY As Integer = 2
    Private myMessageBox As CMessageBox
    ''' <summary>
    ''' Content number of the current default, re-read at the start of every DispListView so the "*"
    ''' marker and the Set Default button agree with the device data.
    ''' </summary>
    Private myDefaultContentNo As String
    ''' <summary>
    ''' Default content number as it was when the form loaded.
    ''' </summary>
    Private myOriginalDefaultContentNo As String

    Public Sub New(ByVal _DeviceManagementInfo As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                   ByVal _DeviceInfo As DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice, _
                   ByVal _ParameterInfo As CParameterInfo)
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        myInit()

    End Sub

    Private Sub myInit()
        ' Must run before any handler that can show a confirmation, such as btnDelete_Acs_Click.
        myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)
        CFormUtility.SetControlStyle(Me, ToolTip1)
        CFormUtility.SetResourceContext(Me, EditContextMenu)
        InitListView()
        AddHandler lstTitle.MouseUp, AddressOf lstTitle_MouseUp
        AddHandler lstTitle.KeyUp, AddressOf lstTitle_KeyUp
        AddHandler lstTitle.DoubleClick, AddressOf lstTitle_DoubleClick
    End Sub

    Private Sub InitListView()
        CFormUtility.SetListViewStyle(lstTitle, EditContextMenu, imgState, True)
        CSubjectContent.ResetListColumns(m_ParameterInfo.ContentListColumn, lstTitle)
    End Sub

    ''' <summary>
    ''' Builds one cell's text from a column item number: 0 is the status text for the edit flag, 1
    ''' is the padded number and 2 is the content; unknown numbers give an empty cell.
    ''' </summary>
    Private Function GetItemData(ByVal objContentSetting As CContentSetting, ByVal intItemNo As Integer) As String
        Select Case intItemNo
            Case 0
                Return m_ParameterInfo.GetStatusMessage(objContentSetting.EditFlag)
            Case 1
                Dim myStr As String
                ' Pads to two digits and adds "*" for the default or a space otherwise, so numbers
                ' stay aligned; ContentNo "5" becomes "05*" or "05 ".
                myStr = objContentSetting.ContentNo.PadLeft(2, "0"c)
                If objContentSetting.IsDefault(myDefaultContentNo) = True Then
                    myStr = myStr & "*"
                Else
                    myStr = myStr & Space(1)
                End If
                Return myStr
            Case 2
                Return objContentSetting.Content
            Case Else
                Return String.Empty
        End Select
    End Function

    ''' <summary>
    ''' Only NoEntry and Delete have fixed icons; every other flag shows the registered icon when
    ''' IsEntry is set and the no-entry icon when it is not.
    ''' </summary>
    Private Function GetImageIndex(ByVal objContentSetting As CContentSetting) As Integer
        Dim intImageIndex As Integer = IMAGE_INDEX_NO_ENTRY

        Select Case objContentSetting.EditFlag
            Case EEditFlag.NoEntry
                intImageIndex = IMAGE_INDEX_NO_ENTRY
            Case EEditFlag.Delete
                intImageIndex = IMAGE_INDEX_DELETE
            Case Else
                If objContentSetting.IsEntry = True Then
                    intImageIndex = IMAGE_INDEX_REGISTED
                Else
                    intImageIndex = IMAGE_INDEX_NO_ENTRY
                End If
        End Select

        Return intImageIndex

    End Function


    ''' <summary>
    ''' Rebuilds all rows from scratch, so any selection is lost and the first row ends up selected
    ''' whenever the list is not empty.
    ''' </summary>
    Public Sub DispListView()
        Me.Cursor = Cursors.WaitCursor

        ' Must be read before the loop, because GetItemData uses it to place the "*" marker.
        myDefaultContentNo = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ScanDefault.SendDetailMode.Email.ContentNo

        With lstTitle
            .BeginUpdate()
            .Items.Clear()

            '3.5.7項番1901対応(改行表示) ソートされた状態を維持するようにするため.
            .ListViewItemSorter = Nothing

            For Each objContentSetting As CContentSetting In m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ContentSettingList
                ' The first column always shows the status text (item 0), whatever
                ' ContentListColumn(0) describes.
                Dim item As ListViewItem = .Items.Add(GetItemData(objContentSetting, 0), _
                                                      GetImageIndex(objContentSetting))

                With item
                    ' Hidden columns get no sub-item, so sub-item positions count only visible
                    ' columns.
                    For i As Integer = 1 To m_ParameterInfo.ContentListColumn.Count - 1
                        If m_ParameterInfo.ContentListColumn(i).ColumnVisible Then
                            .SubItems.Add(GetItemData(objContentSetting, m_ParameterInfo.ContentListColumn(i).ItemNo))
                        End If
                    Next
                    ' Rows map to list entries by number, not by position; this assumes entry n
                    ' sits at index n - 1, so ContentNo "3" addresses ContentSettingList(2).
                    .Tag = CInt(objContentSetting.ContentNo) - 1
                End With
            Next
            .EndUpdate()

            If .Items.Count > 0 AndAlso .SelectedItems.Count = 0 Then
                .Items(0).Selected = True
            End If
        End With

        SetButtonsEnabled()

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Refreshes one existing row in place; its column walk must stay in step with DispListView, or
    ''' the texts land in the wrong sub-items.
    ''' </summary>
    Private Sub DispListViewItem(ByVal objListViewItem As ListViewItem)

        Dim i As Integer
        Dim objContentSetting As CContentSetting = Me.GetObject(Me.GetObjectIndex(objListViewItem))

        With objListViewItem
            .ImageIndex = Me.GetImageIndex(objContentSetting)
            With .SubItems
                ' Advances only for visible columns, matching how DispListView added the
                ' sub-items.
                Dim intColumnIndex As Integer = 0
                .Item(intColumnIndex).Text = Me.GetItemData(objContentSetting, 0)
                For i = 1 To m_ParameterInfo.ContentListColumn.Count - 1
                    If (m_ParameterInfo.ContentListColumn(i).ColumnVisible = True) Then
                        intColumnIndex += 1
                        .Item(intColumnIndex).Text = Me.GetItemData(objContentSetting, m_ParameterInfo.ContentListColumn(i).ItemNo)
                    End If
                Next
            End With
        End With

    End Sub

    ''' <summary>
    ''' Reads or replaces an entry of the live ContentSettingList by list index, as stored in a
    ''' row's Tag.
    ''' </summary>
    Private Property GetObject(ByVal intObjectIndex As Integer) As CContentSetting
        Get
            Return m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ContentSettingList(intObjectIndex)
        End Get
        Set(ByVal value As CContentSetting)
            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ContentSettingList(intObjectIndex) = value
        End Set
    End Property

    Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) As Integer
        Return CInt(intListViewItem.Tag)
    End Function

    ''' <summary>
    ''' Returns Nothing when no row is selected; otherwise it maps the nth selected row to its
    ''' entry.
    ''' </summary>
    Private Function SelectedObject(ByVal intSelectedIndex As Integer) As CContentSetting
        Dim intIndex As Integer = SelectedObjectIndex(intSelectedIndex)

        If intIndex < 0 Then
            Return Nothing
        Else
            Return GetObject(SelectedObjectIndex(intSelectedIndex))
        End If
    End Function

    Private Function SelectedObjectIndex(ByVal intSelectedIndex As Integer) As Integer
        If lstTitle.SelectedItems.Count = 0 Then
            Return -1
        End If

        Return GetObjectIndex(lstTitle.SelectedItems(intSelectedIndex))
    End Function

    Private Sub MfpTitleSetting_SizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.SizeChanged
        '3.5.7項番1904対応(解像度がXGAの場合の文字列切れ対応)
        'リサイズ時の文字の重複表示対応のため従来の文字列幅調整を内部動作に変更.
    End Sub

    Private Sub MfpTitleSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The list is filled before the original default is stored, so loading has no effect on
        ' the stored value.
        DispListView()

        ' キャンセル処理用にオリジナルのものを保存しておく
        With m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ScanDefault.SendDetailMode.Email
            myOriginalDefaultContentNo = .ContentNo
        End With

    End Sub

    ''' <summary>
    ''' Called after every selection change or edit, because the buttons and both menus depend on
    ''' the selected entries.
    ''' </summary>
    Public Sub SetButtonsEnabled()

        Dim intSelectedItemsCount As Integer = lstTitle.SelectedItems.Count

        Select Case intSelectedItemsCount
            Case 0
                SetEnabledEditButton(False)
                SetEnabledDeleteButton(False)
                SetEnabledDefaultSettingButton(False)
            Case 1
                ' With exactly one row, Edit is always allowed. Set Default is offered only for a
                ' non-default entry. Entries without IsExist can be neither deleted nor made the
                ' default.
                Dim objContentSetting As CContentSetting = SelectedObject(0)

                SetEnabledEditButton(True)
                SetEnabledDefaultSettingButton(Not objContentSetting.IsDefault(myDefaultContentNo))

                If objContentSetting.IsExist = True Then
                    SetEnabledDeleteButton(True)
                Else
                    SetEnabledDeleteButton(False)
                    SetEnabledDefaultSettingButton(False)
                End If
            Case Else
                SetEnabledEditButton(False)
                SetEnabledDefaultSettingButton(False)
                ' With several rows, only Delete can be enabled, and only when at least one
                ' selected entry is registered.
                SetEnabledDeleteButton(isEnableDeleteButton()) 'データ名が存在すればボタン使用可
        End Select

    End Sub

    Private Sub SetEnabledEditButton(ByVal blnEnabled As Boolean)
        '3.5.7項番1902対応 使用不可項目への処理追加
        btnEdit_AcsD.Enabled = blnEnabled
        ctmEdit.Enabled = blnEnabled
        m_ParameterInfo.FDeviceView.mnuEditModify.Enabled = blnEnabled
    End Sub

    Private Sub SetEnabledDeleteButton(ByVal bEnabled As Boolean)
        '3.5.7項番1902対応 使用不可項目への処理追加
        btnDelete_Acs.Enabled = bEnabled
        ctmDelete.Enabled = bEnabled
        m_ParameterInfo.FDeviceView.mnuEditRemove.Enabled = bEnabled
    End Sub

    Private Sub SetEnabledDefaultSettingButton(ByVal bEnabled As Boolean)
        '3.5.7項番1902対応 使用不可項目への処理追加
        btnDefaultSetting_Acs.Enabled = bEnabled
        ctmDefaultSetting.Enabled = bEnabled
        m_ParameterInfo.FDeviceView.mnuEditSetDefault.Enabled = bEnabled
    End Sub

    Private Sub lstTitle_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Runs the Edit button's handler, so the double-click follows the same path as the button,
        ' including its enabled state.
        Me.btnEdit_AcsD.PerformClick()

        SetButtonsEnabled()
    End Sub

    Private Sub lstTitle_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Key and mouse releases may change the selection, so the button states are recomputed
        ' each time.
        SetButtonsEnabled()
    End Sub

    Private Sub lstTitle_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        SetButtonsEnabled()
    End Sub

    Private Sub ctmEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctmEdit.Click
        ' The context menu items only forward to the buttons, so each action's logic lives in one
        ' handler.
        Me.btnEdit_AcsD.PerformClick()
    End Sub

    Private Sub ctmDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctmDelete.Click
        btnDelete_Acs.PerformClick()
    End Sub

    Private Sub ctmDefaultSetting_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctmDefaultSetting.Click
        btnDefaultSetting_Acs.PerformClick()
    End Sub

    ' 本文消去ボタンのクリックイベント

    Private Sub btnDelete_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete_Acs.Click

        ' Nothing changes unless the user confirms with Yes.
        If myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem") <> DialogResult.Yes Then
            Return
        End If

        For i As Integer = 0 To lstTitle.SelectedItems.Count - 1
            Dim objContentSetting As CContentSetting = SelectedObject(i)

            ' Entries that exist on the device (Update or None) are marked Delete. Added or
            ' cancel-state entries become NoEntry instead, since there is nothing stored to
            ' delete. Any other flag is left as it is.
            Select Case objContentSetting.EditFlag
                Case EEditFlag.Update, EEditFlag.None
                    objContentSetting.EditFlag = EEditFlag.Delete
                Case EEditFlag.Add
                    objContentSetting.EditFlag = EEditFlag.NoEntry
                Case EEditFlag.AddByCancel, EEditFlag.DeleteByCancel
                    objContentSetting.EditFlag = EEditFlag.NoEntry
            End Select

            ' 削除後はデフォルトにはなれない
            objContentSetting.SetDefault(False)
            ' Only this row is redrawn; the rest of the list keeps its text.
            DispListViewItem(lstTitle.SelectedItems(i))
        Next

        SetButtonsEnabled()

        lstTitle.Focus()

        ' Done last, so the parent tree sees the final flags.
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False)

    End Sub

    Private Sub btnDefaultSetting_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDefaultSetting_Acs.Click

        ' Saved before DispListView, which clears the list and selects the first row, so the same
        ' position can be reselected afterwards.
        Dim intSelectedIndex As Integer = lstTitle.SelectedIndices.Item(0)

        With m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ScanDefault.SendDetailMode.Email
            ' Takes the number from the second sub-item, which GetItemData filled with the padded
            ' number and marker, and converts it to an integer and back so the padding is dropped.
            .ContentNo = (CInt(lstTitle.SelectedItems(0).SubItems(1).Text)).ToString
        End With

        DispListView()

        ' Clears the first-row selection that DispListView made before selecting the saved
        ' position again.
        lstTitle.SelectedItems.Clear()
        lstTitle.Items(intSelectedIndex).Selected = True

        setListViewItemStatus()
        SetButtonsEnabled()
        lstTitle.Focus()

        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False)

    End Sub

    ''' <summary>
    ''' DeviceDataB02 holds the settings as first read, which serves as the baseline for deciding
    ''' edit flags.
    ''' </summary>
    Private Function GetOriginalInfo(ByVal intIndex As Integer) As CContentSetting
        Return m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.ContentSettingList(intIndex)
    End Function


    Private Sub btnEdit_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit_AcsD.Click

        ' The dialog receives copies of the scan settings, so cancelling leaves the live data
        ' untouched.
        Dim objEdit As New SubjectContext.FContentEdit(m_ParameterInfo, m_DeviceInfo, DefDevicePermanentSetting_Scan.ContentInfoList.ContentInfo.Content)
        Dim intEditIndex As Integer = 0

        intEditIndex = SelectedObjectIndex(0)

        With objEdit
            .EditIndex = intEditIndex
            .EditScan = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.Copy
            .OriginalScan = m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.Copy
            If .ShowDialog = DialogResult.OK Then

                With GetObject(intEditIndex)
                    ' Compares the edited content with the baseline, not with the current value.
                    ' Editing a None entry from "A" to "B" makes it Update, and editing it back to
                    ' "A" returns it to None. A NoEntry entry that gets new text becomes Add.
                    Dim KEditFlag As EEditFlag = GetOriginalInfo(intEditIndex).EditFlag
                    ' 編集前後で変わってなければ元々の編集フラグに戻す
                    If objEdit.EditScan.ContentSettingList(intEditIndex).Content.Equals(GetOriginalInfo(intEditIndex).Content) Then
                        .EditFlag = KEditFlag
                    Else
                        ' Baseline flags other than None and NoEntry leave the current flag as it
                        ' is.
                        Select Case KEditFlag
                            Case EEditFlag.None
                                .EditFlag = EEditFlag.Update
                            Case EEditFlag.NoEntry
                                .EditFlag = EEditFlag.Add
                        End Select
                    End If
                    .Content = objEdit.EditScan.ContentSettingList(intEditIndex).Content
                    ' A confirmed edit always registers the entry, which switches its icon to
                    ' registered unless the flag is NoEntry or Delete.
                    .IsEntry = True
                End With

                Me.DispListViewItem(lstTitle.SelectedItems.Item(0))

            End If
        End With

        ' ボタンの更新
        SetButtonsEnabled()

        ' Disposed only after the edited content has been copied out of its EditScan.
        objEdit.Dispose()

        lstTitle.Focus()

        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False)

    End Sub

#Region "[Method]選択行の状態設定"
    ''' <summary>
    ''' Makes the reselected row the focused one and scrolls it into view, so the buttons and the
    ''' Edit menu act on it even when the row it replaced was empty.
    ''' </summary>
    Private Sub setListViewItemStatus()
        If Me.lstTitle.SelectedItems.Count > 0 Then
            Me.lstTitle.SelectedItems(0).Focused = True
            Me.lstTitle.SelectedItems(0).EnsureVisible()
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Decides whether Delete is available for a multi-row selection. It returns True on the first
    ''' selected row whose entry is registered and falls through to the Boolean default of False
    ''' otherwise. Unlike the other lookups, it indexes the list by the row's position rather than
    ''' its Tag.
    ''' </summary>
    Private Function isEnableDeleteButton() As Boolean
        For i As Integer = 0 To lstTitle.SelectedItems.Count - 1
            If Me.GetObject(lstTitle.SelectedItems.Item(i).Index).IsEntry = True Then
                Return True
            End If
        Next
    End Function

End Class
End Namespace
