Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent

Namespace GUI.MdiChild.AddressSetting
''' <summary>
''' プレフィックス／サフィックス一覧: row n holds the n-th prefix and the n-th suffix of the fax
''' numbers.
''' </summary>
Partial Public Class MfpPrefixSuffixSetting
    Inherits AbstractMfpView

    ''' <summary>
    ''' Used only to ask before deleting.
    ''' </summary>
    Private myMessageBox As CMessageBox

    Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As v4.DataObjectV511s.CDevice, ByVal _ParameterInfo As CParameterInfo)
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        ' この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' Set up after InitializeComponent, since the list, tooltip and menu are made there.
        myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)
        CFormUtility.SetControlStyle(Me, Me.ToolTip1)
        CFormUtility.SetResourceContext(Me, Me.EditContextMenu)
        CFormUtility.SetListViewStyle(Me.lstPrefixSuffix, Me.EditContextMenu, Nothing, True)
        ' The columns come from PrefixSuffixListColumn, the same list SetListViewItem and
        ' DispListView walk.
        CPrefixSuffix.ResetListColumns(m_ParameterInfo.PrefixSuffixListColumn, Me.lstPrefixSuffix)
    End Sub

    ''' <summary>
    ''' Read from m_DeviceInfo.DeviceData on every use, so edits go straight into the live scan
    ''' settings; SetEditFlag compares these against the same lists in DeviceDataB02.
    ''' </summary>
    Private ReadOnly Property Scan() As CScan
        Get
            Return m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan
        End Get
    End Property

    ''' <summary>
    ''' intIndex is the row's Tag, the same position in the prefix list and the suffix list.
    ''' </summary>
    Private Function GetItemData(ByVal intIndex As Integer, ByVal intItemNo As Integer) As String
        Select Case intItemNo
            Case CPrefixSuffix.SUBITEM_EDIT_MODE
                ' A row shows as changed when either of its two settings is.
                If Scan.PrefixSettingList(intIndex).EditFlag = CEnumDefine.EEditFlag.Edit Then
                    Return m_ParameterInfo.GetStatusMessage(Scan.PrefixSettingList(intIndex).EditFlag)
                End If
                Return m_ParameterInfo.GetStatusMessage(Scan.SuffixSettingList(intIndex).EditFlag)
            Case CPrefixSuffix.SUBITEM_NUMBER
                ' The number is the position plus one, at least two digits: index 0 gives "01",
                ' index 11 gives "12"; PadLeft never shortens, so index 99 gives "100".
                Return (intIndex + 1).ToString.PadLeft(2, "0"c)
            Case CPrefixSuffix.SUBITEM_PREFIX
                Return Scan.PrefixSettingList(intIndex).Prefix
            Case CPrefixSuffix.SUBITEM_SUFFIX
                Return Scan.SuffixSettingList(intIndex).Suffix
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' Cell 0 always takes column 0; the other cells take only visible columns in order, so the row
    ''' needs exactly the cells DispListView added for the same column list.
    ''' </summary>
    Private Sub SetListViewItem(ByVal objItem As ListViewItem)
        Dim intIndex As Integer = CInt(objItem.Tag)
        Dim p As Integer = 0
        objItem.SubItems(0).Text = GetItemData(intIndex, m_ParameterInfo.PrefixSuffixListColumn(0).ItemNo)
        For i As Integer = 1 To m_ParameterInfo.PrefixSuffixListColumn.Count - 1
            If m_ParameterInfo.PrefixSuffixListColumn(i).ColumnVisible Then
                p += 1
                objItem.SubItems(p).Text = GetItemData(intIndex, m_ParameterInfo.PrefixSuffixListColumn(i).ItemNo)
            End If
        Next
    End Sub

    Public Sub DispListView()
        With Me.lstPrefixSuffix
            .BeginUpdate()
            .Items.Clear()
            ' Rows stop at the shorter list, so every row has both a prefix and a suffix: 10
            ' prefixes and 8 suffixes give 8 rows.
            For intIndex As Integer = 0 To Math.Min(Scan.PrefixSettingList.Count, Scan.SuffixSettingList.Count) - 1
                Dim objItem As ListViewItem = .Items.Add("")
                For i As Integer = 1 To m_ParameterInfo.PrefixSuffixListColumn.Count - 1
                    If m_ParameterInfo.PrefixSuffixListColumn(i).ColumnVisible Then objItem.SubItems.Add("")
                Next
                ' Tag is the index into both lists; SetListViewItem and the handlers read the
                ' position from it.
                objItem.Tag = intIndex
                SetListViewItem(objItem)
            Next
            .EndUpdate()
            ' Selecting the first row makes SelectedIndexChanged update the buttons;
            ' SetButtonsEnabled is also called below for an empty list.
            If .Items.Count > 0 Then .Items(0).Selected = True
        End With
        Me.SetButtonsEnabled()
    End Sub

    ''' <summary>
    ''' Edit needs exactly one row; delete needs at least one selected row with a prefix or a
    ''' suffix, so rows empty on both sides cannot be deleted.
    ''' </summary>
    Public Sub SetButtonsEnabled()
        Dim blnEdit As Boolean = (lstPrefixSuffix.SelectedItems.Count = 1)
        Dim blnDelete As Boolean = False
        For Each objItem As ListViewItem In lstPrefixSuffix.SelectedItems
            If Scan.PrefixSettingList(CInt(objItem.Tag)).Prefix <> "" OrElse Scan.SuffixSettingList(CInt(objItem.Tag)).Suffix <> "" Then blnDelete = True
        Next
        btnEdit_AcsD.Enabled = blnEdit
        ctmEdit.Enabled = blnEdit
        btnDelete_Acs.Enabled = blnDelete
        ctmDelete.Enabled = blnDelete
        ' This view has no copy, paste or search, so only the modify and remove items of the main
        ' Edit menu are set here.
        m_ParameterInfo.FDeviceView.mnuEditModify.Enabled = blnEdit
        m_ParameterInfo.FDeviceView.mnuEditRemove.Enabled = blnDelete
    End Sub

    ''' <summary>
    ''' A setting that differs from the one read from the device is Edit; one that equals it again
    ''' gets its read flag back.
    ''' </summary>
    Private Sub SetEditFlag(ByVal intIndex As Integer)
        ' Prefix and suffix are compared separately, so changing only the prefix leaves the
        ' suffix's flag alone. Example: a prefix read as "9" and changed to "0" becomes Edit;
        ' changed back to "9" it takes the read flag again.
        With m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan
            If Scan.PrefixSettingList(intIndex).Prefix = .PrefixSettingList(intIndex).Prefix Then
                Scan.PrefixSettingList(intIndex).EditFlag = .PrefixSettingList(intIndex).EditFlag
            Else
                Scan.PrefixSettingList(intIndex).EditFlag = CEnumDefine.EEditFlag.Edit
            End If
            If Scan.SuffixSettingList(intIndex).Suffix = .SuffixSettingList(intIndex).Suffix Then
                Scan.SuffixSettingList(intIndex).EditFlag = .SuffixSettingList(intIndex).EditFlag
            Else
                Scan.SuffixSettingList(intIndex).EditFlag = CEnumDefine.EEditFlag.Edit
            End If
        End With
    End Sub

    Private Sub MfpPrefixSuffixSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DispListView()
    End Sub

    Private Sub lstPrefixSuffix_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstPrefixSuffix.SelectedIndexChanged
        Me.SetButtonsEnabled()
    End Sub

    Private Sub lstPrefixSuffix_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstPrefixSuffix.DoubleClick
        If btnEdit_AcsD.Enabled Then btnEdit_AcsD.PerformClick()
    End Sub

    Private Sub ctmEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctmEdit.Click
        btnEdit_AcsD.PerformClick()
    End Sub

    Private Sub ctmDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctmDelete.Click
        btnDelete_Acs.PerformClick()
    End Sub

    Private Sub btnEdit_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit_AcsD.Click
        ' Guards direct calls; the button itself is enabled only for one row.
        If lstPrefixSuffix.SelectedItems.Count <> 1 Then Exit Sub
        Dim intIndex As Integer = CInt(lstPrefixSuffix.SelectedItems(0).Tag)
        Using objEdit As New GUI.Setting.Address.PrefixSuffix.FSingleEdit(m_ParameterInfo)
            objEdit.EditIndex = intIndex
            ' The dialog gets the position and a copy of the whole Scan; only the prefix and
            ' suffix at that position are taken back, so anything else changed in the copy is
            ' dropped.
            objEdit.EditScan = Scan.Copy
            If objEdit.ShowDialog() = DialogResult.OK Then
                Scan.PrefixSettingList(intIndex).Prefix = objEdit.EditScan.PrefixSettingList(intIndex).Prefix
                Scan.SuffixSettingList(intIndex).Suffix = objEdit.EditScan.SuffixSettingList(intIndex).Suffix
                ' The flags are set after both values are in place, since SetEditFlag compares the
                ' current values.
                SetEditFlag(intIndex)
                SetListViewItem(lstPrefixSuffix.SelectedItems(0))
            End If
        End Using
        ' Buttons, focus and tree are refreshed whether the dialog was confirmed or cancelled.
        Me.SetButtonsEnabled()
        lstPrefixSuffix.Focus()
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False)
    End Sub

    Private Sub btnDelete_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete_Acs.Click
        ' Nothing is cleared unless the user answers Yes.
        If myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem") <> DialogResult.Yes Then Exit Sub
        For Each objItem As ListViewItem In lstPrefixSuffix.SelectedItems
            Dim intIndex As Integer = CInt(objItem.Tag)
            ' Both sides are cleared; SetEditFlag then gives a side whose cleared value equals the
            ' read one its read flag back and marks any other Edit.
            Scan.PrefixSettingList(intIndex).ClearData()
            Scan.SuffixSettingList(intIndex).ClearData()
            SetEditFlag(intIndex)
            SetListViewItem(objItem)
        Next
        ' Recomputed because the cleared rows no longer count towards enabling delete.
        Me.SetButtonsEnabled()
        lstPrefixSuffix.Focus()
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False)
    End Sub

End Class
End Namespace
