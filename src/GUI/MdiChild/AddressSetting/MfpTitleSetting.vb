' Shows the device's scan e-mail subject list in a list view and lets the user edit subjects, mark
' them for deletion or make one the default. Changes go into the working settings under
' DeviceData, while the matching list under DeviceDataB02 is the baseline that edit flags are
' compared against. DispListView rebuilds every row and stores each row's zero-based list index in
' its Tag, which the handlers read to reach the setting object; DispListViewItem later redraws a
' single row in place. SetButtonsEnabled keeps the form buttons, the context menu and the main
' window's Edit menu in step after each selection change and action. Every completed action ends
' by asking the parameter info to refresh the tree.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.SubjectContext
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Validater
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement

Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common

Namespace GUI.MdiChild.AddressSetting
Partial Public Class MfpTitleSetting
    Inherits AbstractMfpView


#Region " 定数定義 "

	''' <summary>
	''' Indices into the imgState image list that GetImageIndex chooses between: registered, pending
	''' delete, or no entry.
	''' </summary>
	Private Const IMAGE_INDEX_REGISTED As Integer = 0
	Private Const IMAGE_INDEX_DELETE As Integer = 1
	Private Const IMAGE_INDEX_NO_ENTRY As Integer = 2

#End Region


#Region " メンバー変数 "

	'メッセージボックス
	Private myMessageBox As CMessageBox

	''' <summary>
	''' Copied from the e-mail scan default each time DispListView runs; IsDefault compares against
	''' it to put "*" on a row and to enable or disable the default-setting button.
	''' </summary>
	Private myDefaultSubjectNo As String
    ''' <summary>
    ''' Captured once on Load, after the first fill, so it holds the default as it stood when the
    ''' view opened.
    ''' </summary>
    Private myOriginalDefaultSubjectNo As String


#End Region


#Region " コンストラクタ "

    Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As v4.DataObjectV511s.CDevice, ByVal _ParameterInfo As CParameterInfo)
		' The base class sets m_ParameterInfo and m_DeviceInfo, which myInit reads, and
		' InitializeComponent must create the controls before myInit styles them.
		MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        ' この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

		Me.myInit()

    End Sub

#End Region

#Region "[Method]ビュー生成・設定"

    '-------------------------------------------------------------------------------
    '　ビュー内容初期化処理
    '-------------------------------------------------------------------------------
    Private Sub myInit()
		'メンバーを初期化する

		myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)

		' コントロールの属性初期化
		CFormUtility.SetControlStyle(Me, Me.ToolTip1)
		' Style and resources come before InitListView, so the list view gets its context menu and
		' image list before its columns are built.
		CFormUtility.SetResourceContext(Me, Me.EditContextMenu)

		'リストビュー初期表示
		Me.InitListView()

		' All three handlers end in SetButtonsEnabled, so button states follow selections made by
		' mouse, keyboard or double-click.
		AddHandler Me.lstTitle.MouseUp, AddressOf Me.lstTitle_MouseUp
		AddHandler Me.lstTitle.KeyUp, AddressOf Me.lstTitle_KeyUp
		AddHandler Me.lstTitle.DoubleClick, AddressOf Me.lstTitle_DoubleClick

    End Sub


	'-------------------------------------------------------------------------------
	'　件名一覧リストビューの初期化
	'-------------------------------------------------------------------------------
	Private Sub InitListView()

        'リストビュースタイル設定
        CFormUtility.SetListViewStyle(Me.lstTitle, Me.EditContextMenu, Me.imgState, True)

		'00027734 - 件名一覧の表示コラムの指定が、端末に反映されず、機能設定で設定した順番とならない不具合修正
		CSubjectContent.ResetListColumns(Me.m_ParameterInfo.SubjectListColumn, Me.lstTitle)

    End Sub


	'-------------------------------------------------------------------------------
	'　リストビュー表示内容取得処理
	'-------------------------------------------------------------------------------
    Private Function GetItemData(ByVal objSubjectSetting As CSubjectSetting, ByVal intItemNo As Integer) As String

        ' Maps a column's item number to its cell text; any unknown item number gives an empty
        ' string, so the row still gets one sub-item per visible column.
        Select Case intItemNo

            Case CSubjectContent.ITEMINFO.EDITFLAG
                Return m_ParameterInfo.GetStatusMessage(objSubjectSetting.EditFlag)

            Case CSubjectContent.ITEMINFO.TITLE
                Dim strBuf As String

                ' SubjectNo "3" becomes "03", then "03*" when it is the default or "03 "
                ' otherwise, so both forms have the same width.
                strBuf = objSubjectSetting.SubjectNo.PadLeft(2, "0"c)
                If objSubjectSetting.IsDefault(myDefaultSubjectNo) = True Then
                    strBuf &= "*"
                Else
                    strBuf &= Space(1)
                End If
                Return strBuf

            Case CSubjectContent.ITEMINFO.SUBJECT
                Return objSubjectSetting.SubjectTitle

            Case Else
                Return ""
        End Select

    End Function


	'-------------------------------------------------------------------------------
	'　リストビューのイメージインデックス取得処理
	'-------------------------------------------------------------------------------
    Private Function GetImageIndex(ByVal objSubjectSetting As CSubjectSetting) As Integer

        ' Delete and no-entry flags decide the image first; for every other flag, IsEntry picks
        ' between registered and no entry, and Case blnExist simply tests IsEntry against True.
        Dim blnExist As Boolean = True

        Select Case objSubjectSetting.EditFlag
            Case CEnumDefine.EEditFlag.EDIT_FLAG_NO_ENTRY
                Return IMAGE_INDEX_NO_ENTRY
            Case CEnumDefine.EEditFlag.EDIT_FLAG_DELETE
                Return IMAGE_INDEX_DELETE
            Case Else
                Select Case objSubjectSetting.IsEntry
                    Case blnExist
                        Return IMAGE_INDEX_REGISTED
                    Case Else
                        Return IMAGE_INDEX_NO_ENTRY
                End Select
        End Select

    End Function


	'-------------------------------------------------------------------------------
	'　リストビュー初期化処理
	'-------------------------------------------------------------------------------
    Public Sub DispListView()
		' カーソルを砂時計にする
		Me.Cursor = Cursors.WaitCursor

		' Refreshed before any row is built, because GetItemData and SetButtonsEnabled both
		' compare against it.
		Me.myDefaultSubjectNo = Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ScanDefault.SendDetailMode.Email.SubjectNo

		With Me.lstTitle

			Dim objItem As ListViewItem
			Dim objRowItem As CSubjectSetting
			Dim i As Integer

			' BeginUpdate stops redrawing while every row is replaced, and removing the sorter
			' keeps the rows in SubjectSettingList order.
			.BeginUpdate()
			.Items.Clear()
			.ListViewItemSorter = Nothing

			'全てのリストビュー表示内容を書き換える
			For Each objRowItem In Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList

                '表示ステータスを設定する
                objItem = .Items.Add(GetItemData(objRowItem, CSubjectContent.ITEMINFO.EDITFLAG), GetImageIndex(objRowItem))

                With objItem

                    ' Column 0 is always the status text given to Items.Add, so the loop starts at
                    ' 1 and adds only visible columns; DispListViewItem walks the columns in the
                    ' same order.
                    For i = 1 To Me.m_ParameterInfo.SubjectListColumn.Count - 1
                        If Me.m_ParameterInfo.SubjectListColumn(i).ColumnVisible = True Then
                            .SubItems.Add(GetItemData(objRowItem, Me.m_ParameterInfo.SubjectListColumn(i).ItemNo))
                        End If
                    Next

                    ' The Tag is the zero-based list position taken from the subject number, for
                    ' example "05" gives 4, so this depends on subject n sitting at position n -
                    ' 1.
                    .Tag = CInt(objRowItem.SubjectNo) - 1

                End With

            Next

            .EndUpdate()

            '選択行が存在しない場合は、先頭行を選択状態にする
            If .Items.Count > 0 Then
                ' Items.Clear leaves nothing selected, so after a rebuild the first row is always
                ' selected.
                If .SelectedItems.Count = 0 Then .Items(0).Selected = True
            End If

        End With

        ' Runs after the default selection is made, so the buttons reflect that row.
        Me.SetButtonsEnabled()

        ' カーソルをデフォルトに戻す
        Me.Cursor = Cursors.Default

	End Sub

	''' <summary>
	''' Rewrites the text of the existing sub-items instead of adding new ones; p moves forward only
	''' for visible columns, matching the build loop in DispListView, so column visibility must not
	''' change between the two calls.
	''' </summary>
	Private Sub DispListViewItem(ByVal objListViewItem As ListViewItem)
		'件名一覧リストビューのItem１行分設定する
		Dim objSettingItem As CSubjectSetting
		Dim i As Integer, p As Integer

		' The row's Tag gives the list index, and that index gives the setting object shown on
		' this row.
		objSettingItem = Me.GetObject(Me.GetObjectIndex(objListViewItem))

		With objListViewItem
			.ImageIndex = Me.GetImageIndex(objSettingItem)
			With .SubItems
				p = 0
				.Item(p).Text = Me.GetItemData(objSettingItem, CSubjectContent.ITEMINFO.EDITFLAG)
				For i = 1 To Me.m_ParameterInfo.SubjectListColumn.Count - 1
					If Me.m_ParameterInfo.SubjectListColumn(i).ColumnVisible = True Then
						p = p + 1
						.Item(p).Text = Me.GetItemData(objSettingItem, Me.m_ParameterInfo.SubjectListColumn(i).ItemNo)
					End If
				Next
			End With
		End With
	End Sub

#End Region

#Region "[Method]アクセス"

	'-------------------------------------------------------------------------------
	'　件名、リストビューインデクスからオブジェクトへのアクセス
	'-------------------------------------------------------------------------------
    Private Property GetObject(ByVal intObjectIndex As Integer) As CSubjectSetting
        Get
            ' Indexes the working list in DeviceData directly, so changes made through the
            ' returned object go straight into the settings that will be sent.
            Return Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList(intObjectIndex)
        End Get
        Set(ByVal Value As CSubjectSetting)
            Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList(intObjectIndex) = Value
        End Set
    End Property

	Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) As Integer
		'選択した対象のListviewItemから、対象の件名インデックスを取得する
		Return CInt(intListViewItem.Tag)
	End Function

	Private Function SelectedObject(ByVal intSelectedIndex As Integer) As CSubjectSetting
		'選択したアイテムに対応する、設定対象オブジェクトを返す
		Dim intObjectIndex As Integer

		intObjectIndex = Me.SelectedObjectIndex(intSelectedIndex)
		' Returns Nothing when nothing is selected; SelectedObjectIndex signals that with -1.
		If intObjectIndex < 0 Then Return Nothing
		Return Me.GetObject(intObjectIndex)
	End Function

	Private Function SelectedObjectIndex(ByVal intSelectedIndex As Integer) As Integer
		'選択したアイテムに対応する、設定対象件名インデックスを返す
		If Me.lstTitle.SelectedItems.Count = 0 Then Return -1
		' intSelectedIndex is a position within the current selection, not within the whole list.
		Return Me.GetObjectIndex(Me.lstTitle.SelectedItems(intSelectedIndex))
	End Function


#End Region

#Region "[Event] イベント処理"

	'-------------------------------------------------------------------------------
	'　画面最大化イベント
	'-------------------------------------------------------------------------------
    Private Sub MfpTitleSetting_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
                                            Handles Me.SizeChanged
		' Resizing needs no work here, so the handler returns at once.
		Exit Sub
	End Sub

	'-------------------------------------------------------------------------------
	'　画面初期化処理
	'-------------------------------------------------------------------------------
    Private Sub MfpTitleSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                                            Handles MyBase.Load
        'リストビュー初期表示
        Me.DispListView()

		' デフォルト通知件名保持
		With Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ScanDefault.SendDetailMode.Email
			' Read after DispListView, from the same e-mail default that DispListView copied into
			' myDefaultSubjectNo.
			Me.myOriginalDefaultSubjectNo = .SubjectNo
		End With

    End Sub

    Public Sub SetButtonsEnabled()
        ' With no selection everything is disabled; with one row, edit is always enabled; with
        ' several rows only delete can be enabled, and only if some selected row has an entry.
        Select Case Me.lstTitle.SelectedItems.Count
            Case 0
                SetEnabledEditButton(False)
                SetEnabledDeleteButton(False)
                SetEnabledDefaultSettingButton(False)
            Case 1
                Dim objSubjectSetting As CSubjectSetting

                objSubjectSetting = Me.SelectedObject(0)
                Me.SetEnabledEditButton(True)
                ' Making the current default the default again is blocked.
                Me.SetEnabledDefaultSettingButton(Not objSubjectSetting.IsDefault(myDefaultSubjectNo))

                ' A subject that does not exist can be neither deleted nor made the default, which
                ' overrides the setting made two lines above.
                If objSubjectSetting.IsExist Then
                    Me.SetEnabledDeleteButton(True)
                Else
                    Me.SetEnabledDeleteButton(False)
                    Me.SetEnabledDefaultSettingButton(False)
                End If
            Case Else
                SetEnabledEditButton(False)
                SetEnabledDefaultSettingButton(False)
                SetEnabledDeleteButton(Me.isEnableDeleteButton())

        End Select
    End Sub

	Private Sub SetEnabledEditButton(ByVal blnEnabled As Boolean)

        '本文編集ボタン設定処理
        Me.btnEdit_AcsD.Enabled = blnEnabled
        ' Each enable setter updates three controls at once, the form button, the context menu
        ' item and the main window's Edit menu item, so they never disagree.
        Me.ctmEdit.Enabled = blnEnabled
        Me.m_ParameterInfo.FDeviceView.mnuEditModify.Enabled = blnEnabled

	End Sub

    Private Sub SetEnabledDeleteButton(ByVal bEnabled As Boolean)

        '本文消去ボタン設定処理
        Me.btnDelete_Acs.Enabled = bEnabled
        Me.ctmDelete.Enabled = bEnabled
		Me.m_ParameterInfo.FDeviceView.mnuEditRemove.Enabled = bEnabled

	End Sub

    Private Sub SetEnabledDefaultSettingButton(ByVal bEnabled As Boolean)

        Me.btnDefaultSetting_Acs.Enabled = bEnabled
        Me.ctmDefaultSetting.Enabled = bEnabled
        Me.m_ParameterInfo.FDeviceView.mnuEditSetDefault.Enabled = bEnabled

	End Sub

	Private Sub lstTitle_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
		'リストビュー内でダブルクリックされた場合は、編集ボタンのクリックイベントを実行する
		Me.btnEdit_AcsD.PerformClick()
		Me.SetButtonsEnabled()
	End Sub

	Private Sub lstTitle_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
		'リストビュー内でキーが押された場合は、ボタンの活性状態を更新する
		Me.SetButtonsEnabled()
	End Sub

	Private Sub lstTitle_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
		'リストビュー内でマウスアップした場合は、ボタンの活性状態を更新する
		Me.SetButtonsEnabled()
	End Sub

	Private Sub ctmEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctmEdit.Click
		'本文編集メニュー選択時イベント
		Me.btnEdit_AcsD.PerformClick()
	End Sub

	Private Sub ctmDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctmDelete.Click
		'本文消去メニュー選択時イベント
		Me.btnDelete_Acs.PerformClick()
	End Sub

	Private Sub ctmDefaultSetting_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctmDefaultSetting.Click
		'デフォルト設定メニュー選択時イベント
        Me.btnDefaultSetting_Acs.PerformClick()
	End Sub

	''' <summary>
	''' Acts only on Yes. Modified or unchanged subjects are marked for deletion, while added or
	''' shifted ones become no entry; rows with any other flag keep their flag but still lose the
	''' default mark and are redrawn.
	''' </summary>
	Private Sub btnDelete_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete_Acs.Click
		'削除ボタン
		Dim i As Integer
		Dim objItem As CSubjectSetting

		'選択された件名を削除する
        Select Case myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem")
            Case DialogResult.Yes
                ' i counts through the selection, and redrawing a row does not change which rows
                ' are selected, so SelectedObject(i) and SelectedItems(i) refer to the same row.
                For i = 0 To Me.lstTitle.SelectedItems.Count - 1
                    objItem = Me.SelectedObject(i)
                    Select Case objItem.EditFlag
                        Case CEnumDefine.EEditFlag.EDIT_FLAG_MODIFIED, CEnumDefine.EEditFlag.EDIT_FLAG_NONE
                            objItem.EditFlag = CEnumDefine.EEditFlag.EDIT_FLAG_DELETE
                        Case CEnumDefine.EEditFlag.EDIT_FLAG_ADD
                            objItem.EditFlag = CEnumDefine.EEditFlag.EDIT_FLAG_NO_ENTRY
                        Case CEnumDefine.EEditFlag.EDIT_FLAG_SHIFTED_NONE, CEnumDefine.EEditFlag.EDIT_FLAG_SHIFTED_MODIFY
                            objItem.EditFlag = CEnumDefine.EEditFlag.EDIT_FLAG_NO_ENTRY
                    End Select

                    ' デフォルト通知件名のクリア
                    objItem.SetDefault(False)
                    'リストビューアイテムの再表示
                    Me.DispListViewItem(Me.lstTitle.SelectedItems(i))
                Next
                'ボタンの使用状態を設定
                Me.SetButtonsEnabled()
                ' Focus returns to the list so that keyboard use goes on after clicking the
                ' button.
                Me.lstTitle.Focus()

                'Treeの更新
                m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False)
            Case Else
        End Select
    End Sub

    Private Sub btnDefaultSetting_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDefaultSetting_Acs.Click
        'デフォルト設定ボタン
        Dim intIndex As Integer = Me.lstTitle.SelectedIndices(0)

        'デフォルト通知件名設定処理
        With Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ScanDefault.SendDetailMode.Email
            ' The number is taken from the selected subject itself. CInt turns "03" into 3, and
            ' ToString stores "3".
            .SubjectNo = CInt(Me.SelectedObject(0).SubjectNo).ToString
        End With

		'一覧表示行を再描画する
		Me.DispListView()

		'元の行を選択状態にする
		Me.lstTitle.SelectedItems.Clear()

		' Clearing the selection first leaves exactly one selected row, the one that was just made
		' the default.
		Me.lstTitle.Items(intIndex).Selected = True
		Me.setListViewItemStatus()   'ベース行が空行の場合、、編集ボタンの状態をグレーにしてしまうので、ｻﾌﾞﾙｰﾁﾝ追加

        'ボタンの使用状態を設定
        Me.SetButtonsEnabled()
        Me.lstTitle.Focus()

        'Treeの更新
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False)

    End Sub

	Private Function GetOriginalInfo(ByVal intIndex As Integer) As CSubjectSetting
		' The baseline subject at the same index, read from DeviceDataB02 instead of the working
		' DeviceData.
		Return Me.m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList(intIndex)
	End Function

	''' <summary>
	''' The dialog gets copies of both the working and the baseline scan settings, so cancelling
	''' leaves the device data unchanged; after OK only the title is copied back.
	''' </summary>
	Private Sub btnEdit_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit_AcsD.Click
		'編集ボタン
        Dim objSaveDialog As New FSubjectEdit(Me.m_ParameterInfo, Me.m_DeviceInfo, DefDevicePermanentSetting_Scan.SubjectInfoList.SubjectInfo.SubjectTitle)
		Dim intIndex As Integer = Me.SelectedObjectIndex(0)
        Dim eEditFlag As CEnumDefine.EEditFlag

		'編集に先立ち、ESSファイルから読み込んだオリジナルデータをダイアログに設定する
		With objSaveDialog
			.EditIndex = intIndex
            .EditScan = Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.Copy()
            .OriginalScan = Me.m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.Copy()
			If .ShowDialog() = DialogResult.OK Then
                With Me.GetObject(intIndex)
                    eEditFlag = Me.GetOriginalInfo(intIndex).EditFlag
                    ' A title equal to the baseline restores the baseline flag, so editing a
                    ' subject back to its old text cancels the change. Otherwise NONE becomes
                    ' MODIFIED and NO_ENTRY becomes ADD, and any other flag is kept.
                    If objSaveDialog.EditScan.SubjectSettingList(intIndex).SubjectTitle.Equals(Me.GetOriginalInfo(intIndex).SubjectTitle) Then
                        .EditFlag = eEditFlag
                    Else
                        Select Case eEditFlag
                            Case CEnumDefine.EEditFlag.EDIT_FLAG_NONE
                                .EditFlag = CEnumDefine.EEditFlag.EDIT_FLAG_MODIFIED
                            Case CEnumDefine.EEditFlag.EDIT_FLAG_NO_ENTRY
                                .EditFlag = CEnumDefine.EEditFlag.EDIT_FLAG_ADD
                        End Select
                    End If
                    .SubjectTitle = objSaveDialog.EditScan.SubjectSettingList(intIndex).SubjectTitle
                    ' After a successful edit the subject counts as entered, which affects its
                    ' image and whether it can be deleted.
                    .IsEntry = True
                End With

                '該当行を再表示
                DispListViewItem(lstTitle.SelectedItems(0))
            End If
        End With
        SetButtonsEnabled()

		' The modal dialog is disposed as soon as its result has been copied.
		objSaveDialog.Dispose()
		objSaveDialog = Nothing

		Me.lstTitle.Focus()

		'Treeの更新
		m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False)

	End Sub

#End Region
#Region "[Method]選択行の状態設定"
	''' <summary>
	''' Makes the reselected row the focused one and scrolls it into view, so the buttons and the
	''' Edit menu act on it even when the row it replaced was empty.
	''' </summary>
	Private Sub setListViewItemStatus()
		' Does nothing when no row is selected.
		If Me.lstTitle.SelectedItems.Count > 0 Then
			Me.lstTitle.SelectedItems(0).Focused = True
			Me.lstTitle.SelectedItems(0).EnsureVisible()
		End If
	End Sub
#End Region

	'件名一覧において、削除できるものがあればTrueを返す
#Region "[Method]件名一覧において、削除できるものがあればTrueを返す"
	''' <summary>
	''' Returns True as soon as one selected row, looked up by its position in the list view, has
	''' IsEntry set; an empty selection gives False.
	''' </summary>
	Private Function isEnableDeleteButton() As Boolean
		Dim i As Integer
		For i = 0 To lstTitle.SelectedItems.Count - 1
            If GetObject(lstTitle.SelectedItems(i).Index).IsEntry Then Return True
		Next
		Return False
	End Function
#End Region

End Class
End Namespace
