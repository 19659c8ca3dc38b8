' An MDI child view for a device's authentication servers: a list of server entries showing edit
' status, number and default marker, plus a checklist of function permissions. Edits go to the
' live DeviceData tree, and DeviceDataB02 serves as the baseline that every edit is compared with
' to set EditFlag and ModifyFlag values. Each list row's Tag holds the zero-based position of its
' server in AuthenticationServerInfoList, so rows map straight to list items. The delete, edit and
' set-default handlers each update the data, redraw the affected rows, refresh button states, call
' RollbackOrijin and then UpdateTree. myDefaultNumber caches the default server number and must be
' current before rows are drawn, because the "*" marker and the button rules read it.
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Authentication.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Authentication.AuthServer
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AuthSetting.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device

Namespace GUI.MdiChild.AuthSetting
Partial Public Class MfpServerSetting
    Inherits AbstractMfpView
#Region "Enum,Const Define"
    Private Const IMAGE_INDEX_REGISTED As Integer = 0
    Private Const IMAGE_INDEX_DELETE As Integer = 1
    Private Const IMAGE_INDEX_NO_ENTRY As Integer = 2
#End Region 'Enum,Const Define

#Region "Factory"
    ''' <summary>
    ''' The base constructor runs first because myInit reads m_ParameterInfo. InitializeComponent
    ''' runs before myInit because myInit styles and wires the designer-created controls.
    ''' </summary>
    Public Sub New(ByVal _DeviceManagementInfo As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo _
        , ByVal _DeviceInfo As DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice _
        , ByVal _ParameterInfo As CParameterInfo _
        )

        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        '初期化処理はここに追加します。
        myInit()
    End Sub

#End Region 'Factory

#Region "Property"
    ''' <summary>
    ''' Cached copy of ServerSetting.DefaultServer, compared through IsDefault when rows are drawn
    ''' and buttons are enabled. DispListView and ChangeDefault refresh it. A handler that changes
    ''' DefaultServer without going through one of them leaves this value stale.
    ''' </summary>
    Private myDefaultNumber As String
    ''' <summary>
    ''' Built once in myInit with the parameter info's title. The delete confirmation uses it.
    ''' </summary>
    Private myMessageBox As CMessageBox

#End Region 'Property

#Region "Method"
    ''' <summary>
    ''' The list handlers are attached here with AddHandler rather than with Handles clauses, so
    ''' they are active only after this runs from the constructor.
    ''' </summary>
    Private Sub myInit()
        'Message Box生成
        myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)

        'コントロールのスタイル設定
        CFormUtility.SetControlStyle(Me, ToolTip1)

        'コンテキストメニューの設定
        CFormUtility.SetResourceContext(Me, EditContextMenu)

        'リストビューの初期設定
        InitListView()

        AddHandler lstTitle.MouseUp, AddressOf lstTitle_MouseUp
        AddHandler lstTitle.KeyUp, AddressOf lstTitle_KeyUp
        AddHandler lstTitle.DoubleClick, AddressOf lstTitle_DoubleClick

        AddHandler clbFunctionPermission.DataChanged, AddressOf clbFunctionPermission_DataChanged
    End Sub

    ''' <summary>
    ''' Column headers come from DomainNameListColumn, which DispListView and DispListViewItem also
    ''' walk to decide which sub-items exist.
    ''' </summary>
    Private Sub InitListView()
        Library.CFormUtility.SetListViewStyle(lstTitle, EditContextMenu, _
            ctlIconList.Items, True)
        CAuthServerSetting.ResetListColumns(m_ParameterInfo.DomainNameListColumn, lstTitle)
    End Sub

    ''' <summary>
    ''' Returns the text for one column item number. Item 0 is the status text, 1 is the two-digit
    ''' number with a one-character suffix, 2 is the server name and 3 is the type name. Any other
    ''' number yields an empty string.
    ''' </summary>
    Private Function GetItemData(ByVal objAuthenticationServerInfo As CAuthenticationServerInfo _
        , ByVal intItemNo As Integer _
        ) As String
        Dim strData As String

        Select Case intItemNo
            Case 0
                Return m_ParameterInfo.GetStatusMessage(objAuthenticationServerInfo.EditFlag)
            Case 1
                ' PadLeft only widens the value, so Index "3" becomes "03" and "12" stays "12".
                strData = objAuthenticationServerInfo.Index.PadLeft(2, "0"c)
                ' The "*" marks the default server only when it is also an entry. Every other case
                ' appends a space, so the number column always has the same width, e.g. default
                ' "3" and entry gives "03*", otherwise "03 ".
                If objAuthenticationServerInfo.IsDefault(myDefaultNumber) Then
                    If objAuthenticationServerInfo.IsEntry() Then
                        strData &= "*"
                    Else
                        strData &= Space(1)
                    End If
                Else
                    strData &= Space(1)
                End If
                Return strData
            Case 2
                Return m_ParameterInfo.GetServerName(objAuthenticationServerInfo)
            Case 3
                Return m_ParameterInfo.GetServerTypeName(objAuthenticationServerInfo)
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' Copies the eight FunctionLimit flags into the checklist under string keys that GetCheckList
    ''' must use unchanged. BeginUpdate and EndUpdate bracket the calls so the control redraws once.
    ''' </summary>
    Private Sub DispCheckList()
        Dim objLimit As CFunctionLimit = _
            m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit

        With Me.clbFunctionPermission
            .BeginUpdate()
            .SetData("ListColumn_CopyEnabled", objLimit.IsEnableCopy)
            .SetData("ListColumn_ScanEnabled", objLimit.IsEnableScan)
            .SetData("ListColumn_FaxEnabled", objLimit.IsEnableFaxSend)
            .SetData("ListColumn_BoxEnabled", objLimit.IsEnableBox)
            .SetData("ListColumn_PrintEnabled", objLimit.IsEnablePrint)
            .SetData("ListColumn_PrinterSendEnabled", objLimit.IsEnablePrintSend)
            .SetData("ListColumn_ScanToUSBSendEnabled", objLimit.IsEnableScanToUsb)
            .SetData("ListColumn_ScanAddressManualInput", objLimit.IsEnableAddressManualInput)
            .EndUpdate()
        End With
        ' The permission panel is shown only when DoUserSetting approves the current AuthSetting,
        ' so the checklist may be filled while hidden.
        pnlEnableSetting.Visible = _
            m_ParameterInfo.DoUserSetting(m_DeviceInfo.DeviceData.Authentication.AuthSetting)
    End Sub

    ''' <summary>
    ''' Mirror of DispCheckList that reads the checklist back into the working FunctionLimit with
    ''' the same keys. clbFunctionPermission_DataChanged calls it before comparing against the
    ''' baseline.
    ''' </summary>
    Private Sub GetCheckList()
        Dim objLimit As CFunctionLimit = _
            m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit

        With Me.clbFunctionPermission
            .GetData("ListColumn_CopyEnabled", objLimit.IsEnableCopy)
            .GetData("ListColumn_ScanEnabled", objLimit.IsEnableScan)
            .GetData("ListColumn_FaxEnabled", objLimit.IsEnableFaxSend)
            .GetData("ListColumn_BoxEnabled", objLimit.IsEnableBox)
            .GetData("ListColumn_PrintEnabled", objLimit.IsEnablePrint)
            .GetData("ListColumn_PrinterSendEnabled", objLimit.IsEnablePrintSend)
            .GetData("ListColumn_ScanToUSBSendEnabled", objLimit.IsEnableScanToUsb)
            .GetData("ListColumn_ScanAddressManualInput", objLimit.IsEnableAddressManualInput)
        End With
    End Sub
#End Region 'Method

#Region "メイン操作処理　IFAbstractSettingView実装"
    ''' <summary>
    ''' Rebuilds every row from the working server list and refreshes myDefaultNumber first, so the
    ''' "*" markers reflect the current default.
    ''' </summary>
    Private Sub DispListView()
        Dim objAuthServerInfo As CAuthenticationServerInfo
        Dim intColumn As Integer
        Dim objListViewItem As ListViewItem

        Me.Cursor = Cursors.WaitCursor
        myDefaultNumber = m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.DefaultServer

        With lstTitle
            .BeginUpdate()

            'リストビュー初期化
            .Items.Clear()
            ' With no sorter, rows stay in list order. ChangeDefault depends on this when it maps
            ' a list position to lstTitle.Items at the same position.
            .ListViewItemSorter = Nothing

            For Each objAuthServerInfo In m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList
                ' Column 0 is always the status text with the state icon. The loop below starts at
                ' column 1 and adds a sub-item only for visible columns, so sub-item positions
                ' shift when columns are hidden.
                objListViewItem = .Items.Add(GetItemData(objAuthServerInfo, 0), _
                    UCtlIconListAuth.GetImageIndex(objAuthServerInfo))
                With objListViewItem
                    For intColumn = 1 To m_ParameterInfo.DomainNameListColumn.Count - 1
                        If m_ParameterInfo.DomainNameListColumn(intColumn).ColumnVisible Then
                            .SubItems.Add(GetItemData(objAuthServerInfo, _
                                m_ParameterInfo.DomainNameListColumn(intColumn).ItemNo))
                        End If
                    Next
                    ' Index is one-based text, so server "1" gets Tag 0. GetObject uses this Tag
                    ' directly as the list position.
                    .Tag = CInt(objAuthServerInfo.Index) - 1
                End With
            Next
            .EndUpdate()

            '一番目を選択
            If .Items.Count > 0 Then
                If .SelectedItems.Count = 0 Then
                    .Items(0).Selected = True
                End If
            End If
        End With

        'ボタンの使用可否設定
        SetButtonsEnabled()

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Redraws one existing row in place. It walks the columns in the same order and skips hidden
    ''' ones exactly as DispListView does, so the row must have been built with the current column
    ''' visibility or the sub-item positions will not line up.
    ''' </summary>
    Private Sub DispListViewItem(ByVal objListViewItem As ListViewItem)
        Dim objAuthServerInfo As CAuthenticationServerInfo
        Dim intColumnIndex As Integer
        Dim intColumn As Integer

        objAuthServerInfo = Me.GetObject(GetObjectIndex(objListViewItem))

        With objListViewItem
            .ImageIndex = UCtlIconListAuth.GetImageIndex(objAuthServerInfo)

            With .SubItems
                intColumnIndex = 0
                .Item(intColumnIndex).Text = GetItemData(objAuthServerInfo, 0)

                For intColumn = 1 To m_ParameterInfo.DomainNameListColumn.Count - 1
                    If m_ParameterInfo.DomainNameListColumn(intColumn).ColumnVisible Then
                        intColumnIndex += 1
                        .Item(intColumnIndex).Text = _
                            GetItemData(objAuthServerInfo _
                            , m_ParameterInfo.DomainNameListColumn(intColumn).ItemNo)
                    End If
                Next
            End With
        End With
    End Sub

    ''' <summary>
    ''' Indexed access to the working server list. The setter replaces the whole item, which is how
    ''' DialogToObject commits an edited copy.
    ''' </summary>
    Private Property GetObject(ByVal intObjectIndex As Integer) As CAuthenticationServerInfo
        Get
            Return m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Item(intObjectIndex)
        End Get
        Set(ByVal Value As CAuthenticationServerInfo)
            m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Item(intObjectIndex) = Value
        End Set
    End Property

    Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) As Integer
        Return CInt(intListViewItem.Tag)
    End Function

    ''' <summary>
    ''' intSelectedIndex is a position within SelectedItems, not within the list. The result is
    ''' Nothing when nothing is selected.
    ''' </summary>
    Private Function SelectedObject(ByVal intSelectedIndex As Integer) As CAuthenticationServerInfo
        Dim intObjectIndex As Integer

        intObjectIndex = SelectedObjectIndex(intSelectedIndex)
        If (intObjectIndex < 0) Then
            Return Nothing
        Else
            Return GetObject(intObjectIndex)
        End If
    End Function

    ''' <summary>
    ''' Returns -1 when the selection is empty, otherwise the list position stored in that selected
    ''' row's Tag.
    ''' </summary>
    Private Function SelectedObjectIndex(ByVal intSelectedIndex As Integer) As Integer
        If (lstTitle.SelectedItems.Count = 0) Then
            Return -1
        Else
            Return GetObjectIndex(lstTitle.SelectedItems.Item(intSelectedIndex))
        End If
    End Function
#End Region 'メイン操作処理　IFAbstractSettingView実装

#Region "Event Handler"
    Private Sub MfpTitleSetting_SizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.SizeChanged

    End Sub

    Private Sub MfpTitleSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Building the list first sets myDefaultNumber and runs SetButtonsEnabled before the
        ' checklist is filled.
        DispListView()
        DispCheckList()
    End Sub

    ''' <summary>
    ''' Button rules by selection size. With none selected, everything is disabled. With one
    ''' selected, Edit is always on, Set Default needs a non-default entry, and Delete needs
    ''' IsExist. With several, only Delete can be on, and GetSelectedRowStatus decides it.
    ''' </summary>
    Public Sub SetButtonsEnabled()
        Dim bolDeleted As Boolean, bolAllEdited As Boolean
        Dim objDataExist As CParameterInfo.DataExistStatus

        Select Case lstTitle.SelectedItems.Count
            Case 0
                SetEnabledEditButton(False)
                SetEnabledDeleteButton(False)
                SetEnabledDefaultSettingButton(False)
            Case 1
                With SelectedObject(0)
                    SetEnabledEditButton(True)
                    SetEnabledDefaultSettingButton(Not .IsDefault(myDefaultNumber) And .IsEntry())
                    If .IsExist() Then
                        'Existデータのときだけ削除ボタンを有効にする
                        SetEnabledDeleteButton(True)

                    Else
                        SetEnabledDeleteButton(False)
                    End If

                End With
            Case Else
                ' Only bolDeleted from this call decides a button state here.
                GetSelectedRowStatus(objDataExist, bolAllEdited, bolDeleted)
                SetEnabledDeleteButton(Not bolDeleted)
                SetEnabledEditButton(False)
                SetEnabledDefaultSettingButton(False)
        End Select
    End Sub

    ''' <summary>
    ''' Counts entry, exist and deleted rows in the selection. bolDeleted ends up True when no
    ''' selected row exists or any selected row is deleted. For example, with three rows selected,
    ''' two existing and one deleted, bolDeleted is True and multi-delete is disabled.
    ''' </summary>
    Private Sub GetSelectedRowStatus(ByRef objDataExist As CParameterInfo.DataExistStatus _
        , ByRef bolAllEdited As Boolean _
        , ByRef bolDeleted As Boolean _
        )
        Dim intEntryCount As Integer
        Dim intDeleteCount As Integer
        Dim intExistCount As Integer
        Dim intSelectedIndex As Integer

        intEntryCount = 0
        intExistCount = 0
        intDeleteCount = 0

        For intSelectedIndex = 0 To lstTitle.SelectedItems.Count - 1
            With SelectedObject(intSelectedIndex)
                If .IsEntry Then
                    intEntryCount += 1
                End If
                If .IsExist Then
                    intExistCount += 1
                End If
                If .IsDeleted Then
                    intDeleteCount += 1
                End If
            End With
        Next

        If intExistCount = 0 Then
            objDataExist = CParameterInfo.DataExistStatus.NoEntryData
        Else
            objDataExist = CParameterInfo.DataExistStatus.ExistEntryData
        End If

        ' bolAllEdited is True only when every selected row is an entry.
        If intEntryCount = lstTitle.SelectedItems.Count Then
            bolAllEdited = True
        Else
            bolAllEdited = False
        End If

        If intExistCount > 0 Then
            If intDeleteCount > 0 Then
                bolDeleted = True
            Else
                bolDeleted = False
            End If
        Else
            bolDeleted = True
        End If
    End Sub

    ''' <summary>
    ''' Each of these setters keeps three controls in step: the form button, the context-menu item
    ''' and the matching menu on the parent device view.
    ''' </summary>
    Private Sub SetEnabledEditButton(ByVal blnEnabled As Boolean)
        btnEdit_AcsD.Enabled = blnEnabled
        ctmEdit.Enabled = blnEnabled
        '修正するメニューの使用可否設定
        m_ParameterInfo.FDeviceView.mnuEditModify.Enabled = blnEnabled
    End Sub

    Private Sub SetEnabledDeleteButton(ByVal bEnabled As Boolean)
        btnDelete_Acs.Enabled = bEnabled
        ctmDelete.Enabled = bEnabled
        '削除するメニューの使用可否設定
        m_ParameterInfo.FDeviceView.mnuEditRemove.Enabled = bEnabled

    End Sub

    Private Sub SetEnabledDefaultSettingButton(ByVal bEnabled As Boolean)
        btnDefaultSetting_Acs.Enabled = bEnabled
        ctmDefaultSetting.Enabled = bEnabled
        '既定に設定するメニューの使用可否設定
        m_ParameterInfo.FDeviceView.mnuEditSetDefault.Enabled = bEnabled
    End Sub

    Private Sub lstTitle_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' PerformClick raises Click only when the button can be selected, so a double-click does
        ' nothing while Edit is disabled. After a completed edit, the buttons are recomputed.
        btnEdit_AcsD.PerformClick()
        SetButtonsEnabled()
    End Sub

    Private Sub lstTitle_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Keyboard and mouse can both change the selection without a dedicated event here, so
        ' button states are recomputed after each.
        SetButtonsEnabled()

    End Sub

    Private Sub lstTitle_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        SetButtonsEnabled()
    End Sub

    ''' <summary>
    ''' Runs on every checklist change. The checklist is copied into the working FunctionLimit, and
    ''' ModifyFlag is set by comparison with the baseline limit, so toggling a box back clears the
    ''' flag. The tree is then refreshed.
    ''' </summary>
    Private Sub clbFunctionPermission_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim limit As CFunctionLimit
        Dim limitB02 As CFunctionLimit

        GetCheckList()

        limitB02 = m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit
        limit = m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit

        If limit.Equals(limitB02) Then
            '変更なし
            limit.ModifyFlag = False
        Else
            '変更あり
            limit.ModifyFlag = True
        End If
        ' 変更(追加IF,登録IF,DBを比較)
        Me.m_ParameterInfo.UpdateTree(Me.m_DeviceInfo, False, False)
    End Sub

    Private Sub ctmEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmEdit.Click
        btnEdit_AcsD.PerformClick()
    End Sub

    Private Sub ctmDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmDelete.Click
        btnDelete_Acs.PerformClick()
    End Sub

    Private Sub ctmDefaultSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmDefaultSetting.Click
        btnDefaultSetting_Acs.PerformClick()
    End Sub

    ''' <summary>
    ''' After confirmation, each selected row's EditFlag moves to its deleted state. Modify_ and
    ''' NoModify become Delete. New_, ModifyDelete and NewDelete become NoEntry. Any other flag is
    ''' left unchanged.
    ''' </summary>
    Private Sub btnDelete_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete_Acs.Click
        Dim intSelectedIndex As Integer

        If (myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem") = DialogResult.Yes) Then
            ' The loop walks SelectedItems positions, so each SelectedObject(i) call and the
            ' redraw refer to the same row.
            For intSelectedIndex = 0 To lstTitle.SelectedItems.Count - 1
                With SelectedObject(intSelectedIndex)
                    Select Case .EditFlag
                        Case EEditFlag.Modify_ _
                            , EEditFlag.NoModify
                            .EditFlag = EEditFlag.Delete
                        Case EEditFlag.New_
                            .EditFlag = EEditFlag.NoEntry
                        Case EEditFlag.ModifyDelete _
                            , EEditFlag.NewDelete
                            .EditFlag = EEditFlag.NoEntry
                    End Select

                    'デフォルトサーバ変更確認
                    If .IsDefault(myDefaultNumber) Then
                        '起動スイッチを消去／非設定した場合は、
                        '使用可能な最若番のサーバーを既定に設定する
                        ChangeDefault()
                    End If
                    .SetDefault()
                End With

                ' Only the touched row is redrawn. If ChangeDefault moved the default, it has
                ' already redrawn the newly promoted row.
                DispListViewItem(lstTitle.SelectedItems(intSelectedIndex))
            Next

            SetButtonsEnabled()
            RollbackOrijin()
            lstTitle.Focus()
            ' 変更(追加IF,登録IF,DBを比較)
            Me.m_ParameterInfo.UpdateTree(Me.m_DeviceInfo, False, False)
        End If
    End Sub

    '   認証サーバの起動スイッチを消去／非設定した場合の処理
    Private Sub ChangeDefault()
        Dim objServerInfo As CAuthenticationServerInfo
        Dim intIndex As Integer

        ' Walks the working list in order, makes the first IsEntry server the default, redraws
        ' that row at the same position in lstTitle, and stops. If no server is an entry, the
        ' default falls back to "1" and no row is redrawn.
        intIndex = 0
        For Each objServerInfo In m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList
            With objServerInfo
                If .IsEntry Then
                    m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.DefaultServer = .Index
                    myDefaultNumber = .Index
                    DispListViewItem(lstTitle.Items(intIndex))
                    Exit Sub
                End If
            End With

            intIndex += 1
        Next
        'デフォルトが一つも選択さてれいない場合は、１番を選択
        m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.DefaultServer = "1"
        myDefaultNumber = "1"
    End Sub

    Private Sub btnDefaultSetting_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDefaultSetting_Acs.Click
        Dim intSelectedIndex As Integer
        Dim newduty As CServerSetting
        Dim olduty As CServerSetting

        ' The selected position is saved before DispListView clears the list, so the same row can
        ' be reselected afterwards.
        intSelectedIndex = lstTitle.SelectedIndices(0)

        olduty = m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting
        newduty = m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting
        ' The number is read from the first sub-item, which must be the visible number column.
        ' This button is enabled only for a non-default row, so the text has a trailing space,
        ' e.g. "03 " gives CInt 3 and DefaultServer "3".
        newduty.DefaultServer = CInt(lstTitle.SelectedItems(0).SubItems(1).Text).ToString ' INDEX

        ' DefaultServerModifyFlag is True only when the chosen default differs from the
        ' baseline's, so picking the original default again clears it.
        If CStr(newduty.DefaultServer).Equals(olduty.DefaultServer) Then
            '変更なし
            newduty.DefaultServerModifyFlag = False
        Else
            '変更あり
            newduty.DefaultServerModifyFlag = True
        End If

        ' Both the old and the new default rows change, so the EditFlag of each row is recomputed
        ' before the full redraw.
        SetServerSettingListEditFlag(newduty, olduty)

        ' A full rebuild is used instead of DispListViewItem because two rows' "*" markers change
        ' and myDefaultNumber must be reloaded.
        DispListView()
        lstTitle.SelectedItems.Clear()
        lstTitle.Items(intSelectedIndex).Selected = True

        SetButtonsEnabled()
        RollbackOrijin()
        lstTitle.Focus()
        ' 変更(追加IF,登録IF,DBを比較)
        Me.m_ParameterInfo.UpdateTree(Me.m_DeviceInfo, False, False)

    End Sub

    '    ------------------------------------------------------
    '        サーバーリストの各要素に対して編集状況を設定
    '    ------------------------------------------------------
    Private Sub SetServerSettingListEditFlag(ByVal objServerSetting As CServerSetting, ByVal objOriginalServerSetting As CServerSetting)
        ' Recomputes each row's EditFlag after a default change. New_ rows are left alone. A
        ' NoModify row becomes Modify_ if it is the new or the old default. A Modify_ row returns
        ' to NoModify when it equals its baseline and is not at either default position, or at any
        ' position when the default did not move.
        Dim intIndex As Integer
        Dim bolDefaultServerModifyFlag As Boolean
        Dim intNewDefaultIndex As Integer
        Dim intOldDefaultIndex As Integer

        '       対象メンバーが編集されているか確認。
        bolDefaultServerModifyFlag = objServerSetting.DefaultServerModifyFlag
        ' DefaultServerNumber is one-based, so with an old default of 1 and a new default of 3,
        ' positions 0 and 2 count as changed.
        intOldDefaultIndex = objOriginalServerSetting.DefaultServerNumber - 1
        intNewDefaultIndex = objServerSetting.DefaultServerNumber - 1

        For intIndex = 0 To objServerSetting.AuthenticationServerInfoList.Count - 1
            With objServerSetting.AuthenticationServerInfoList.Item(intIndex)
                Select Case .EditFlag
                    Case EEditFlag.New_
                    Case EEditFlag.NoModify
                        '既定サーバーの変更に関わる場合は変更あり
                        If intIndex = intNewDefaultIndex Or intIndex = intOldDefaultIndex Then
                            .EditFlag = EEditFlag.Modify_
                        End If
                    Case EEditFlag.Modify_
                        If intNewDefaultIndex = intOldDefaultIndex Then
                            If objServerSetting.AuthenticationServerInfoList.Item(intIndex).Equals _
                            (objOriginalServerSetting.AuthenticationServerInfoList.Item(intIndex)) Then
                                '各メンバーに変更なし
                                .EditFlag = EEditFlag.NoModify
                            End If
                        Else
                            If (Not intIndex = intNewDefaultIndex) And _
                                    (Not intIndex = intOldDefaultIndex) Then
                                If objServerSetting.AuthenticationServerInfoList.Item(intIndex).Equals _
                                    (objOriginalServerSetting.AuthenticationServerInfoList.Item(intIndex)) Then
                                    '各メンバーに変更なし
                                    .EditFlag = EEditFlag.NoModify
                                End If
                            End If
                        End If
                End Select
            End With
        Next

    End Sub

    '    --------------------
    '        サーバーの情報を取得する
    '    --------------------
    Private Function GetOriginalInfo(ByVal intIndex As Integer) As CAuthenticationServerInfo
        ' Reads the baseline item at the same list position as the working item, so both lists are
        ' indexed alike.
        Return m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Item(intIndex)
    End Function

    ''' <summary>
    ''' Edits the selected server through a type-specific dialog that works on a copy. On OK, the
    ''' copy is written back, the default is repaired if it no longer points at an entry, and the
    ''' row is redrawn. Cleanup, RollbackOrijin and the tree refresh follow whether or not the
    ''' dialog was accepted.
    ''' </summary>
    Private Sub btnEdit_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit_AcsD.Click

        Dim intObjectIndex As Integer
        Dim frm As Object
        Dim intDefaultNumber As Integer
        Dim intRegisterNumber As Integer
        Dim myFSelectMode As FSelectMode

        ' Edit is enabled only with exactly one row selected, so position 0 of the selection is
        ' the row being edited.
        intObjectIndex = SelectedObjectIndex(0)

        myFSelectMode = New FSelectMode(Me.m_ParameterInfo, Me.m_DeviceInfo)

        '        -----------------------------------------------------------------
        '            サーバーが未設定の場合は、サーバーの種類を選択してから設定続行
        '        -----------------------------------------------------------------
        Select Case GetObject(intObjectIndex).EditFlag
            ' A deleted or unregistered row has no usable type yet, so the user first chooses one,
            ' with ActiveDirectory preselected. Cancelling disposes the chooser and leaves before
            ' any edit dialog is created.
            Case EEditFlag.Delete _
                , EEditFlag.NoEntry
                Try
                    myFSelectMode.AuthServerType = "ActiveDirectory"

                    If myFSelectMode.ShowDialog() = DialogResult.OK Then
                        GetObject(intObjectIndex).ServerType = myFSelectMode.AuthServerType
                    Else
                        myFSelectMode.Dispose()
                        Exit Sub
                    End If
                Finally
                End Try
        End Select

        ' The server type chosen above, or the stored one, decides which dialog is created and how
        ' SetData and GetData cast it.
        frm = CreateForm(GetObject(intObjectIndex).ServerType)

        SetData(GetObject(intObjectIndex).ServerType, frm, intObjectIndex)

        If CType(frm, System.Windows.Forms.Form).ShowDialog = DialogResult.OK Then
            GetData(GetObject(intObjectIndex).ServerType, frm, intObjectIndex)

            'デフォルトがずれている場合
            'デフォルト番号を示すサーバーの未使用

            'デフォルト番号取得．取得できない場合は０番
            intDefaultNumber = CInt(myDefaultNumber) - 1
            ' myDefaultNumber "2" gives position 1. A value of "0" gives -1, which forces the
            ' check at position 0 and a call to ChangeDefault.
            If intDefaultNumber < 0 Then
                intRegisterNumber = 0
            Else
                intRegisterNumber = intDefaultNumber
            End If

            ' If the default position no longer holds an entry, for example because this edit
            ' unregistered it, the lowest-positioned entry becomes the default.
            If (GetObject(intRegisterNumber).IsEntry() = False Or intDefaultNumber < 0) Then
                'デフォルト番号にされているデータが使用可能でない場合
                '最若番の使用可能データにデフォルト変更
                ChangeDefault()
            End If

            'リストビュー反映表示（１件）
            DispListViewItem(lstTitle.SelectedItems(0))

        End If

        ' The buttons are recomputed before the dialogs are disposed. This runs for OK and Cancel
        ' alike.
        SetButtonsEnabled()
        '編集画面を破棄
        CType(frm, System.Windows.Forms.Form).Dispose()
        frm = Nothing

        myFSelectMode.Dispose()
        myFSelectMode = Nothing

        RollbackOrijin()
        lstTitle.Focus()
        ' 変更(追加IF,登録IF,DBを比較)
        Me.m_ParameterInfo.UpdateTree(Me.m_DeviceInfo, False, False)
    End Sub

    ''' <summary>
    ''' Maps the six server type strings to their edit dialogs and returns Nothing for any other
    ''' string. The same six strings must appear in SetData and GetData.
    ''' </summary>
    Private Function CreateForm(ByVal strServerType As String) As Object
        Dim frm As Object = Nothing

        Select Case strServerType
            Case "ActiveDirectory"
                frm = New FEditActiveDirectory(Me.m_ParameterInfo, Me.m_DeviceInfo)
            Case "Ntlm"
                frm = New FEditNTLMv1(Me.m_ParameterInfo, Me.m_DeviceInfo)
            Case "Ntlmv2"
                frm = New FEditNTLMv2(Me.m_ParameterInfo, Me.m_DeviceInfo)
            Case "Nds"
                frm = New FEditNDS(Me.m_ParameterInfo, Me.m_DeviceInfo)
            Case "Ldap"
                frm = New FEditLDAP(Me.m_ParameterInfo, Me.m_DeviceInfo)
            Case "NdsOverTcpIp"
                frm = New FEditNDSoverTcpip(Me.m_ParameterInfo, Me.m_DeviceInfo)
        End Select

        Return frm
    End Function

    ''' <summary>
    ''' Gives the dialog copies of both the working item and the baseline item at the same position.
    ''' Edits stay off the list until GetData commits them, and the dialog can compare against the
    ''' baseline.
    ''' </summary>
    Private Sub SetData(ByVal strServerType As String, _
            ByVal frm As Object, _
            ByVal intObjectIndex As Integer)
        Select Case strServerType
            Case "ActiveDirectory"
                With CType(frm, FEditActiveDirectory)
                    .EditAuthenticationServerInfo = m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Item(intObjectIndex).Copy
                    .OriginalAuthenticationServerInfo = m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Item(intObjectIndex).Copy
                End With
            Case "Ntlm"
                With CType(frm, FEditNTLMv1)
                    .EditAuthenticationServerInfo = m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Item(intObjectIndex).Copy
                    .OriginalAuthenticationServerInfo = m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Item(intObjectIndex).Copy
                End With
            Case "Ntlmv2"
                With CType(frm, FEditNTLMv2)
                    .EditAuthenticationServerInfo = m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Item(intObjectIndex).Copy
                    .OriginalAuthenticationServerInfo = m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Item(intObjectIndex).Copy
                End With
            Case "Nds"
                With CType(frm, FEditNDS)
                    .EditAuthenticationServerInfo = m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Item(intObjectIndex).Copy
                    .OriginalAuthenticationServerInfo = m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Item(intObjectIndex).Copy
                End With
            Case "Ldap"
                With CType(frm, FEditLDAP)
                    .EditAuthenticationServerInfo = m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Item(intObjectIndex).Copy
                    .OriginalAuthenticationServerInfo = m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Item(intObjectIndex).Copy
                End With
            Case "NdsOverTcpIp"
                With CType(frm, FEditNDSoverTcpip)
                    .EditAuthenticationServerInfo = m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Item(intObjectIndex).Copy
                    .OriginalAuthenticationServerInfo = m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Item(intObjectIndex).Copy
                End With
        End Select
    End Sub

    ''' <summary>
    ''' Called only after the dialog returns OK. Its edited copy goes through DialogToObject, which
    ''' sets the EditFlag and stores it.
    ''' </summary>
    Private Sub GetData(ByVal strServerType As String, _
        ByVal frm As Object, _
        ByVal intObjectIndex As Integer)

        Select Case strServerType
            Case "ActiveDirectory"
                With CType(frm, FEditActiveDirectory)
                    DialogToObject(.EditAuthenticationServerInfo, intObjectIndex)
                End With
            Case "Ntlm"
                With CType(frm, FEditNTLMv1)
                    DialogToObject(.EditAuthenticationServerInfo, intObjectIndex)
                End With
            Case "Ntlmv2"
                With CType(frm, FEditNTLMv2)
                    DialogToObject(.EditAuthenticationServerInfo, intObjectIndex)
                End With
            Case "Nds"
                With CType(frm, FEditNDS)
                    DialogToObject(.EditAuthenticationServerInfo, intObjectIndex)
                End With
            Case "Ldap"
                With CType(frm, FEditLDAP)
                    DialogToObject(.EditAuthenticationServerInfo, intObjectIndex)
                End With
            Case "NdsOverTcpIp"
                With CType(frm, FEditNDSoverTcpip)
                    DialogToObject(.EditAuthenticationServerInfo, intObjectIndex)
                End With
        End Select
    End Sub

    ''' <summary>
    ''' Sets the EditFlag from the baseline item. An edit that matches the baseline gets the
    ''' baseline's flag back, so an edit-and-revert shows no change. Otherwise a NoModify baseline
    ''' becomes Modify_ and a NoEntry baseline becomes New_. For any other baseline flag, the flag
    ''' the dialog returned is kept. The item then replaces the list entry.
    ''' </summary>
    Private Sub DialogToObject(ByRef objAuthenticationServerInfo As CAuthenticationServerInfo _
        , ByVal intObjectIndex As Integer _
        )
        Dim originalEditFlag As EEditFlag
        originalEditFlag = GetOriginalInfo(intObjectIndex).EditFlag
        If (objAuthenticationServerInfo.Equals(GetOriginalInfo(intObjectIndex))) Then
            objAuthenticationServerInfo.EditFlag = originalEditFlag
        Else
            Select Case originalEditFlag
                Case EEditFlag.NoModify
                    objAuthenticationServerInfo.EditFlag = EEditFlag.Modify_
                Case EEditFlag.NoEntry
                    objAuthenticationServerInfo.EditFlag = EEditFlag.New_
                Case Else

            End Select

        End If

        GetObject(intObjectIndex) = objAuthenticationServerInfo

    End Sub

    ''' <summary>
    ''' Discards leftover differences once edits no longer change any state. It returns True and
    ''' keeps everything if the function limits or the ActiveDirectoryTicket differ from the
    ''' baseline, or if any row's EditFlag or IsEntry differs. Otherwise it copies each differing
    ''' row and the default back from the baseline and returns False.
    ''' </summary>
    Private Function RollbackOrijin() As Boolean
        Dim indexCounta As Integer
        Dim indexCounty As Integer
        Dim newduty As CServerSetting
        Dim olduty As CServerSetting
        newduty = m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting
        olduty = m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting

        '機能制限設定に変更がある場合は巻き戻さない
        If Not (newduty.FunctionLimit.Equals(olduty.FunctionLimit)) Then
            ' A pending permission change keeps every server edit as it is.
            Return True
        End If

        'Active Directory設定に変更がある場合は巻き戻さない
        If Not (newduty.ActiveDirectoryTicket.Equals(olduty.ActiveDirectoryTicket)) Then
            Return True
        End If

        'サーバー設定数分繰り返し
        '認証サーバーの一覧もしくはデフォルトサーバーを巻き戻し
        If Not (newduty.AuthenticationServerInfoList.Equals(olduty.AuthenticationServerInfoList) AndAlso newduty.DefaultServer.Equals(olduty.DefaultServer)) Then
            ' Both passes index the baseline list by the working list's count, so the two lists
            ' must have the same length. One row whose state differs from the baseline stops the
            ' rollback.
            For indexCounta = 0 To m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Count - 1
                With m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting
                    If Not (.AuthenticationServerInfoList(indexCounta).EditFlag.Equals(olduty.AuthenticationServerInfoList(indexCounta).EditFlag)) Then
                        Return True
                    ElseIf Not (.AuthenticationServerInfoList(indexCounta).IsEntry.Equals(olduty.AuthenticationServerInfoList(indexCounta).IsEntry)) Then
                        Return True
                    End If
                End With
            Next
            ' This pass runs only when every row's EditFlag and IsEntry match the baseline. Rows
            ' whose content still differs are replaced with fresh baseline copies.
            For indexCounty = 0 To m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Count - 1
                With m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting
                    If Not (.AuthenticationServerInfoList(indexCounty).Equals(olduty.AuthenticationServerInfoList(indexCounty))) Then
                        '編集状態が変化していた時は保存した物に戻す
                        .AuthenticationServerInfoList(indexCounty) = olduty.AuthenticationServerInfoList(indexCounty).Copy
                    End If
                End With
            Next
            ' The default server and its modify flag return to the baseline too, so the tree shows
            ' no change. myDefaultNumber is left as it was.
            newduty.DefaultServer = olduty.DefaultServer
            newduty.DefaultServerModifyFlag = olduty.DefaultServerModifyFlag
        End If
        Return False
    End Function
#End Region 'Event Handler

End Class
End Namespace
