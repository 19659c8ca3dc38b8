' Shows one SMTP receive domain-filter list, either the admission or the rejection list, in a
' ListView and lets the user edit or blank its entries. InitControl must run first: it fixes the
' mode, builds the two columns and loads resource texts. SetData then picks the matching list from
' a CMailReceiveSmtp, keeps a copy of it and fills the view. GetData writes back either the edited
' list or, when the control is disabled, the untouched copy. The edit and delete handlers change
' entries in place by position, renumber them, redraw rows and raise DataChanged, while GetValue
' and CreateValueList flatten the list into one comma-separated string.
Imports System.Resources
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

Namespace GUI.MdiChild.AdminSetting.UserControl
    ''' <summary>
    ''' Raises DataChanged when the checkbox flips or an edit or delete is confirmed, so a host can
    ''' tell that the settings were modified.
    ''' </summary>
    Public Class UCtlAdminListMailReceiveSmtpDomainFilter
        Inherits System.Windows.Forms.UserControl
        ' Delegateの宣言（デリゲート宣言は直接クラス内に記述する必要あり）
        Public Event DataChanged(ByVal sender As Object, ByVal e As EventArgs)

#Region "定数定義"
        '**************************************************************
        '*　定数定義
        '**************************************************************
        Private Const SUBITEM_NUMBER As Integer = 0
        Private Const SUBITEM_DOMAIN As Integer = 1
#End Region

#Region "メンバー変数"
        '**************************************************************
        '*  メンバー変数
        '**************************************************************
        Private myParameterInfo As CParameterInfo   '設定反映有無操作のため
        ''' <summary>
        ''' Number of entries in the working list as counted by GetDataCount, blank entries
        ''' included; DispCounter shows it.
        ''' </summary>
        Private myDataCount As Integer
        ''' <summary>
        ''' Passed in through InitControl; GetText consults it to decide whether a disabled control
        ''' shows an empty string or the no-setting message.
        ''' </summary>
        Private myDispSpread As Common.CConst.DoDispValueOnSpread
        ''' <summary>
        ''' List being edited, set only by SetData, so DispListView, GetObject and the handlers all
        ''' need SetData to have run first.
        ''' </summary>
        Private myMailReceiveSmtpDomain As CMailReceiveSmtpDomain
        ''' <summary>
        ''' Copy taken in SetData before any edit; GetData and GetValue fall back to it while the
        ''' control is disabled.
        ''' </summary>
        Private myOriginalMailReceiveSmtpDomain As CMailReceiveSmtpDomain
        ''' <summary>
        ''' Built in CreateListColumns; the order of columns here decides which GetItemData item
        ''' number lands in which ListView column.
        ''' </summary>
        Private myListColumnCollection As MainControl.CListView.CListColumnCollection
        Private myMessageBox As Library.CMessageBox
        ''' <summary>
        ''' Fixed by InitControl; chooses which of the two filter lists SetData and GetData use and
        ''' which resource prefix the menu texts come from.
        ''' </summary>
        Private myDomainModeType As DomainModeType
        ''' <summary>
        ''' Format string for the counter label; DispCounter fills its first placeholder with the
        ''' entry count and the second with 50.
        ''' </summary>
        Private myDispCounterResource As String

#End Region

#Region "設定列挙体"
        ''' <summary>
        ''' The two lists held by a CMailReceiveSmtp domain filter; each instance of this control is
        ''' bound to exactly one of them.
        ''' </summary>
        Enum DomainModeType
            Admission       ' 許可
            Rejection       ' 拒否
        End Enum
#End Region

        '**************************************************************
        '* HelpText
        '**************************************************************
        Public Property HelpText() As String
            Get
                ' Help text is stored in lblDetail, so reading returns whatever the label
                ' currently shows.
                Return lblDetail.Text
            End Get
            Set(ByVal Value As String)
                lblDetail.Text = Value
            End Set
        End Property

#Region "設定データ型"
        '**************************************************************
        '* SetData, GetData
        '**************************************************************
        Public Sub SetData(ByVal _MailReceiveSmtp As CMailReceiveSmtp)
            'メールアドレスリスト設定取得
            Select Case Me.myDomainModeType
                ' The mode set by InitControl decides whether the admission or the rejection list
                ' is loaded into the working field.
                Case DomainModeType.Admission
                    myMailReceiveSmtpDomain = _MailReceiveSmtp.DomainFilter.AdmissionDomain
                Case DomainModeType.Rejection
                    myMailReceiveSmtpDomain = _MailReceiveSmtp.DomainFilter.RejectionDomain
            End Select

            ' コピー
            myOriginalMailReceiveSmtpDomain = myMailReceiveSmtpDomain.Copy()

            ' チェックボックス
            Me.chkEnable_Acs.Checked = myMailReceiveSmtpDomain.IsEnable

            'ListView表示
            DispListView()
        End Sub

        ''' <summary>
        ''' Chooses by the control's Enabled state: when enabled, the checkbox is written into the
        ''' working list and that list is stored in the matching slot of the filter; when disabled,
        ''' the copy made in SetData is stored instead.
        ''' </summary>
        Public Sub GetData(ByVal _MailReceiveSmtp As CMailReceiveSmtp)
            If Me.Enabled = True Then
                ' チェックボックス
                myMailReceiveSmtpDomain.IsEnable = Me.chkEnable_Acs.Checked

                Select Case Me.myDomainModeType
                    Case DomainModeType.Admission
                        _MailReceiveSmtp.DomainFilter.AdmissionDomain = myMailReceiveSmtpDomain
                    Case DomainModeType.Rejection
                        _MailReceiveSmtp.DomainFilter.RejectionDomain = myMailReceiveSmtpDomain
                End Select
            Else
                ' When disabled, any edits made earlier are dropped and the snapshot from SetData
                ' goes back unchanged.
                Select Case Me.myDomainModeType
                    Case DomainModeType.Admission
                        _MailReceiveSmtp.DomainFilter.AdmissionDomain = myOriginalMailReceiveSmtpDomain
                    Case DomainModeType.Rejection
                        _MailReceiveSmtp.DomainFilter.RejectionDomain = myOriginalMailReceiveSmtpDomain
                End Select
            End If
        End Sub
#End Region

#Region "設定 メソッド"
        '**************************************************************
        '* Name:     DispListView
        '* Function:
        '*   ClassA
        '**************************************************************
        Public Sub DispListView()
            ' Rebuilds every row from the working list. Each shown entry becomes one item whose
            ' Tag is its position among shown entries, which GetObjectIndex later maps back into
            ' DomainInfoList; because IsView admits every entry, Tag equals the list position,
            ' e.g. the third entry gets Tag 2.
            Dim intSubIndex As Integer
            Dim intDetailIndex As Integer
            Dim lvItem As ListViewItem

            ' 時間のかかる処理を開始するときは、砂時計型カーソルを表示する
            Me.Cursor = Cursors.WaitCursor

            ' Counts only entries that pass IsView, so it stays in step with the rows actually
            ' added.
            intDetailIndex = 0

            With lstSetting
                ' BeginUpdate and EndUpdate suspend repainting while all rows are cleared and
                ' re-added.
                .BeginUpdate()
                .Items.Clear()
                ' Sorting is turned off so rows stay in list order and ListView indexes keep
                ' matching DomainInfoList positions, which the delete handler and
                ' SetButtonsEnabled rely on.
                .ListViewItemSorter = Nothing

                ' A null list leaves the view empty, but the counter and button updates below
                ' still run.
                If myMailReceiveSmtpDomain.DomainInfoList Is Nothing = False Then
                    For Each objMailReceiveSmtpDomainInfo As CMailReceiveSmtpDomainInfo In myMailReceiveSmtpDomain.DomainInfoList
                        If (IsView(objMailReceiveSmtpDomainInfo) = True) Then
                            ' Column 0 text becomes the item's own text; the column's ItemNo
                            ' decides which field GetItemData returns.
                            lvItem = .Items.Add(GetItemData(objMailReceiveSmtpDomainInfo, _
                                                            myListColumnCollection(SUBITEM_NUMBER).ItemNo))

                            With lvItem
                                ' One sub-item per remaining column; with the two columns from
                                ' CreateListColumns this adds only the domain.
                                For intSubIndex = 1 To myListColumnCollection.Count - 1
                                    .SubItems.Add(GetItemData(objMailReceiveSmtpDomainInfo, _
                                                              myListColumnCollection(intSubIndex).ItemNo))
                                Next intSubIndex

                                .Tag = intDetailIndex
                            End With

                            intDetailIndex += 1
                        End If
                    Next objMailReceiveSmtpDomainInfo

                End If

                .EndUpdate()

                ' After Clear no row is selected, so a non-empty list always ends with its first
                ' row selected, which makes Edit available right after a refresh.
                If .Items.Count > 0 Then
                    If .SelectedItems.Count = 0 Then
                        .Items(0).Selected = True
                    End If
                End If
            End With

            'ボタンのイネーブル設定
            SetButtonsEnabled()

            ' The counter is refreshed after the rebuild so it reflects the current list length.
            GetDataCount()
            DispCounter()

            ' 通常のカーソルに戻す
            Me.Cursor = Cursors.Default
        End Sub
        ''' <summary>
        ''' For example, with 3 entries the format string receives "3" and "50".
        ''' </summary>
        Private Sub DispCounter()
            ' カウンタ表示
            Me.lblCount.Text = String.Format(myDispCounterResource, myDataCount.ToString, 50.ToString())

        End Sub
        ''' <summary>
        ''' A null list counts as zero; otherwise every entry counts, including ones blanked by
        ''' delete, so the count does not drop after a delete.
        ''' </summary>
        Private Sub GetDataCount()
            If myMailReceiveSmtpDomain.DomainInfoList Is Nothing = True Then
                Me.myDataCount = 0
            Else
                Me.myDataCount = myMailReceiveSmtpDomain.DomainInfoList.Count()
            End If

        End Sub

        '**************************************************************
        '* Name:     SetButtonsEnabled
        '* Function: ListViewの選択項目数によりボタンの状態を設定する
        '* Argument:
        '* Return:
        '**************************************************************
        Public Sub SetButtonsEnabled()
            ' Add depends only on IsFull. Edit needs exactly one selected row. Delete needs at
            ' least one selected row whose entry has IsEntry set, so blanked entries cannot be
            ' deleted again.
            Select Case lstSetting.SelectedItems.Count
                Case 0
                    '未選択状態
                    SetEnabledAddButton(Not IsFull())
                    SetEnabledEditButton(False)
                    SetEnabledDeleteButton(False)
                Case 1
                    '１項目選択状態
                    SetEnabledAddButton(Not IsFull())
                    SetEnabledEditButton(True)
                    ' The selected row's view index is used directly as the list position, which
                    ' holds because rows are added unsorted in list order.
                    If Me.GetObject(lstSetting.SelectedItems(0).Index).IsEntry = True Then
                        '登録項目は削除OK
                        SetEnabledDeleteButton(True)
                    Else
                        '未登録項目は削除NG
                        SetEnabledDeleteButton(False)
                    End If
                Case Else
                    '複数項目選択状態
                    SetEnabledAddButton(Not IsFull())
                    SetEnabledEditButton(False)
                    SetEnabledDeleteButton(False)
                    ' Stops at the first registered entry; a selection made up only of blank
                    ' entries leaves Delete off.
                    For Each intIndex As Integer In lstSetting.SelectedIndices
                        If Me.GetObject(intIndex).IsEntry = True Then
                            '登録項目が存在するので削除有り
                            SetEnabledDeleteButton(True)
                            Exit For
                        Else
                            '未登録項目のみなので削除無し
                        End If
                    Next
            End Select
        End Sub

        '**************************************************************
        '* Name:     IsFull
        '* Fucntion: 件数の設定内容から全件登録済みか判断する
        '* Argument:
        '* Return: True:  登録件数はMAX値
        '*         False: 登録案件はMAX値より少ない
        '**************************************************************
        Private Function IsFull() As Boolean
            'ListView項目数を取得
            If lstSetting.Items.Count < 50 Then
                '登録されているAddress_Exceptionの数MAX値より少ない
                Return False

            Else
                ' Full means 50 or more rows are shown, which disables Add; since InitControl
                ' hides the Add button, this only changes its Enabled state.
                Return True
            End If
        End Function

        '**************************************************************
        '* Name:     SetEnabledAddButton
        '* Function: Addボタンのイネーブルを設定する
        '* Argument: blnEnable イネーブル設定値
        '* Return:
        '**************************************************************
        Private Sub SetEnabledAddButton(ByVal blnEnable As Boolean)
            btnAdd_AcsD.Enabled = blnEnable
        End Sub

        '**************************************************************
        '* Name:     SetEnabledEditButton
        '* Function: Editボタンのイネーブルを設定する
        '* Argument: blnEnable イネーブル設定値
        '* Return:
        '**************************************************************
        Private Sub SetEnabledEditButton(ByVal blnEnable As Boolean)
            btnEdit_AcsD.Enabled = blnEnable
            ' The Edit context-menu item follows the Edit button, so both offer the action under
            ' the same condition.
            ctmEdit_AcsD.Enabled = blnEnable
        End Sub

        '**************************************************************
        '* Name:     SetEnabledDeleteButton
        '* Function: Deleteボタンのイネーブルを設定する
        '* Argument: blnEnable イネーブル設定値
        '* Return:
        '**************************************************************
        Private Sub SetEnabledDeleteButton(ByVal blnEnable As Boolean)
            btnDelete_Acs.Enabled = blnEnable
            ' The Remove context-menu item mirrors the Delete button, and its click is routed to
            ' btnDelete_Acs.
            ctmRemove.Enabled = blnEnable
        End Sub

        '**************************************************************
        '* Name:     GetItemData
        '* Function: 項目の表示文字列を取得する
        '* Argument: objMailReceiveSmtpDomainInfo: 表示項目の設定内容,intItemNo: 表示項目の項目番号
        '* Return:   表示文字列
        '**************************************************************
        Private Function GetItemData(ByVal objMailReceiveSmtpDomainInfo As CMailReceiveSmtpDomainInfo, _
            ByVal intItemNo As Integer) As String
            Dim objData As CMailReceiveSmtpDomainInfo = objMailReceiveSmtpDomainInfo

            ' Item numbers match the ones given to the columns in CreateListColumns: 0 shows the
            ' Index string set by SetNumber and 1 shows the domain; any other number yields an
            ' empty cell.
            Select Case intItemNo
                Case 0
                    Return objData.Index
                Case 1
                    Return objData.Domain
                Case Else
                    Return ""
            End Select
        End Function

        '**************************************************************
        '* Name:     IsView
        '* Function: リスト表示可否を返す
        '* Argument: objMailReceiveSmtpDomainInfo: 設定オブジェクト
        '* Return:   表示可の場合True. 表示不可の場合False.
        '**************************************************************
        Private Function IsView(ByVal objMailReceiveSmtpDomainInfo As CMailReceiveSmtpDomainInfo) As Boolean
            ' Every entry is shown, which keeps view rows and list positions one to one.
            Return True
        End Function

        '**************************************************************
        '* Name:     UpDateListView
        '* Function: ListViewの全項目を設定内容に合わせて書き換える
        '* Argument:
        '* Return:
        '**************************************************************
        Private Sub UpDateListView()
            ' Rewrites the text of the existing rows in place without adding or removing any, so
            ' the row count must already match the list.
            For Each objListViewItem As ListViewItem In lstSetting.Items
                DispListViewItem(objListViewItem)
            Next objListViewItem
        End Sub

        '**************************************************************
        '* Name:     DispListViewItem
        '* Function: 指定した行の項目を設定内容に合わせて書き換える
        '* Argument: objListViewItem: 書き換えるListViewの行
        '* Return:
        '**************************************************************
        Private Sub DispListViewItem(ByVal objListViewItem As ListViewItem)
            ' Maps the row back to its entry through its Tag, then overwrites the item text and
            ' each sub-item text; the row must already hold one sub-item per column, as
            ' DispListView creates it.
            Dim intSubIndex As Integer

            Dim objAddressExceptionInfo As CMailReceiveSmtpDomainInfo = _
                Me.GetObject(GetObjectIndex(objListViewItem))

            With objListViewItem
                Dim intDetailIndex As Integer

                With .SubItems
                    intDetailIndex = 0

                    ' SubItems(0) is the item's own text, so index 0 here is the Number column.
                    .Item(intDetailIndex).Text = GetItemData(objAddressExceptionInfo, _
                        myListColumnCollection(SUBITEM_NUMBER).ItemNo)

                    For intSubIndex = 1 To myListColumnCollection.Count - 1
                        intDetailIndex += 1

                        .Item(intDetailIndex).Text = GetItemData(objAddressExceptionInfo, myListColumnCollection(intSubIndex).ItemNo)
                    Next intSubIndex
                End With

            End With
        End Sub

        '**************************************************************
        '* Name:    GetObjectIndex
        '* Fucntion: ListViewItemのTagから設定オブジェクトインデックスを取得する
        '* Argument: intListViewItem: ListViewの項目
        '* Return:   オブジェクトインデックス
        '**************************************************************
        Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) As Integer
            ' Tag holds the list position stored by DispListView; a row without a Tag converts to
            ' 0.
            Return CInt(intListViewItem.Tag)
        End Function

        '**************************************************************
        '* Name:     GetObject
        '* Function: 設定オブジェクトを取得する
        '* Argument: intObjectIndex(参照用)
        '* Return:   設定オブジェクト(参照用)
        '**************************************************************
        Private Property GetObject(ByVal intObjectIndex As Integer) As CMailReceiveSmtpDomainInfo
            Get
                ' Callers pass view positions or Tags, both equal to list positions; the setter
                ' below replaces the whole entry object in that slot.
                Return myMailReceiveSmtpDomain.DomainInfoList.Item(intObjectIndex)
            End Get
            Set(ByVal Value As CMailReceiveSmtpDomainInfo)
                myMailReceiveSmtpDomain.DomainInfoList.Item(intObjectIndex) = Value
            End Set
        End Property
#End Region

#Region "Interface Function I_DoDisp"
        '**************************************************************
        '* Name:     InitControl
        '* Function: コントロールの初期化
        '**************************************************************
        Public Sub InitControl(ByRef objToolTip As ToolTip, _
           ByVal objParameterInfo As CParameterInfo, _
           ByVal enmDomainMode As DomainModeType, _
           Optional ByVal enmDispSpread As CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.DoDispValueOnSpread = CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.DoDispValueOnSpread.Yes)


            ' Must run before SetData: it stores the mode and display setting, builds the columns
            ' and loads the resource texts that the other methods use.
            Me.myParameterInfo = objParameterInfo
            Me.myDispSpread = enmDispSpread
            Me.myDomainModeType = enmDomainMode


            ' Order matters: the column collection must exist before InitListView adds its columns
            ' to the control.
            CreateListColumns()
            InitListView()

            '変数定義
            Me.myMessageBox = New Library.CMessageBox(objParameterInfo.MessageBoxTitle)


            ' カウンタ指定用リソース
            Me.myDispCounterResource = Library.CResource.GetResource("Disp_Counter")

            ' The Add button stays hidden; SetButtonsEnabled still sets its Enabled state, which
            ' then has no visible effect.
            btnAdd_AcsD.Visible = False       ' addのボタンを隠す

            lblCount.Visible = False          ' 追加の際に使用するので、とりあえず隠す(SetDataで表示する)

            ' Menu texts are looked up by the mode-specific prefix from GetNameSpace plus the menu
            ' item name, so admission and rejection controls can show different wording.
            ctmEdit_AcsD.Text = Library.CResource.GetResource(GetNameSpace(Me.myDomainModeType) + "ctmEdit_AcsD")
            ctmRemove.Text = Library.CResource.GetResource(GetNameSpace(Me.myDomainModeType) + "ctmRemove")

        End Sub

        ''' <summary>
        ''' Returns the resource key prefix for the given mode; a mode matching neither case gives
        ''' an empty prefix, leaving only the bare item name as the key.
        ''' </summary>
        Private Function GetNameSpace(ByVal enmDomainMode As DomainModeType) As String
            Select Case enmDomainMode
                Case DomainModeType.Admission
                    Return "DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpMailReseiveSmtpSetting.pnlDetail.grpSetting.ctlMlRcvSmtpDomainFilterAdmission."

                Case DomainModeType.Rejection
                    Return "DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpMailReseiveSmtpSetting.pnlDetail.grpSetting.ctlMlRcvSmtpDomainFilterRejection."
                Case Else
                    Return ""
            End Select

        End Function

        '**************************************************************
        '* Name:     InitListView
        '* Function: ListViewの初期化
        '**************************************************************
        Private Sub InitListView()
            ' Attaches EditContextMenu to the list before the columns are reset.
            Library.CFormUtility.SetListViewStyle(lstSetting, EditContextMenu, Nothing, True)

            ResetListColumns()
        End Sub

        '**************************************************************
        '* Name:     ResetLIstColumns
        '* Function: ListViewのカラムをリセットする
        '**************************************************************
        Private Sub ResetListColumns()
            With lstSetting
                ' Clear drops both rows and columns, so the columns are rebuilt from the
                ' collection each time.
                .Clear()

                For Each objListColumn As MainControl.CListView.CListColumn In myListColumnCollection
                    objListColumn.AddColumn(.Columns)
                Next objListColumn
            End With
        End Sub

        '**************************************************************
        '* Name:     CreateListColumns
        '* Function: ListView表示用Columnの生成
        '**************************************************************
        Private Sub CreateListColumns()
            ' Item numbers 0 and 1 tie each column to a GetItemData case; the widths are 30 and
            ' 250.
            myListColumnCollection = New MainControl.CListView.CListColumnCollection
            With myListColumnCollection
                .Add(New MainControl.CListView.CListColumn(0, Library.CResource.GetResource("ColumnName_Number"), 30, _
                    HorizontalAlignment.Left, True))
                '二列目
                .Add(New MainControl.CListView.CListColumn(1, Library.CResource.GetResource("ColumnName_LdapDomainName"), 250, _
                    HorizontalAlignment.Left, True))
            End With
        End Sub
#End Region

#Region "Handles"

        '**************************************************************
        '* Name:    btnDelete_Acs_Click
        '*
        '*
        '* Argument: sender: イベント発生オブジェクト
        '*           e: イベントの情報
        '* Return:   None
        '**************************************************************
        Private Sub btnDelete_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete_Acs.Click
            '選択中のItemを削除
            If myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem") = Windows.Forms.DialogResult.Yes Then
                ' Deleting blanks each selected slot with a new empty entry instead of removing
                ' it, so the list keeps its length and later positions stay valid; SelectedIndices
                ' are view positions used as list positions.
                For Each intListIndex As Integer In lstSetting.SelectedIndices
                    ' 選択中の項目を空にする
                    Me.GetObject(intListIndex) = New CMailReceiveSmtpDomainInfo
                Next
                'Numberの再設定
                SetNumber()
                ' データを反映してListView表示
                DispListView()

                ' 未選択状態にする
                lstSetting.SelectedItems.Clear()

                ' ボタン制御を仕切りなおす
                SetButtonsEnabled()
                ' Raised only after a confirmed delete; answering No changes nothing.
                RaiseEvent DataChanged(Me, e)

            End If


        End Sub

        '**************************************************************
        '* Name:     SetNumber
        '* Function: Numberの再設定
        '*
        '* Argument: None
        '* Return:   None
        '**************************************************************
        Private Sub SetNumber()
            ' Numbers every entry from 1 in list order, blank ones included, e.g. three entries
            ' become "1", "2" and "3".
            Dim intNumber As Integer = 1
            For Each objMailReceiveSmtpDomainInfo As CMailReceiveSmtpDomainInfo In myMailReceiveSmtpDomain.DomainInfoList
                objMailReceiveSmtpDomainInfo.Index = intNumber.ToString
                intNumber = intNumber + 1
            Next

        End Sub



        '**************************************************************
        '* Name:     btnEdit_AcsD_Click
        '* Function:
        '*   ClassA
        '*
        '* Argument: sender: イベント発生オブジェクト
        '*           e: イベントの情報
        '* Return:   None
        '**************************************************************
        Private Sub btnEdit_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit_AcsD.Click
            ' Edits the single selected entry through the FSmtpDomainFilterSetting dialog using
            ' copies, so the stored entry is replaced only when the dialog returns OK.
            Dim objDialog As CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.SmtpSetting.FSmtpDomainFilterSetting

            '選択されているListView項目を取得
            Dim intListIndex As Integer = lstSetting.SelectedIndices(0)
            ' The row's Tag gives the list position, while the view index is kept separately so
            ' the same row can be redrawn afterwards.
            Dim intObjectIndex As Integer = GetObjectIndex(lstSetting.Items(intListIndex))

            ' Backup copy, also handed to the dialog constructor; it is written back into the slot
            ' when the dialog is cancelled.
            Dim objMailReceiveSmtpDomainInfo As CMailReceiveSmtpDomainInfo = Me.GetObject(intObjectIndex).Copy

            '別窓設定ダイアログ生成
            objDialog = New CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.SmtpSetting.FSmtpDomainFilterSetting(Me.myParameterInfo, Me.myDomainModeType, objMailReceiveSmtpDomainInfo)

            '別窓設定ダイアログ呼び出し
            With objDialog
                ' 設定オブジェクトを渡す
                .EditMailReceiveSmtpDomainInfo = Me.GetObject(intObjectIndex).Copy


                ' On OK, a copy of the dialog's result replaces the entry; then the numbering is
                ' reset and only this row is redrawn instead of rebuilding the whole view.
                If .ShowDialog() = DialogResult.OK Then
                    '設定の反映
                    Me.GetObject(intObjectIndex) = .EditMailReceiveSmtpDomainInfo.Copy

                    'Numberの再設定
                    SetNumber()

                    '編集されたListView項目を再表示
                    DispListViewItem(lstSetting.Items(intListIndex))

                    ' Focus goes back to the list so the selection stays visible after the dialog
                    ' closes.
                    lstSetting.Focus()

                    '追加、編集、削除ボタンのイネーブル設定
                    SetButtonsEnabled()
                    ' Raised only on OK; a cancelled dialog leaves the entry as it was and raises
                    ' nothing.
                    RaiseEvent DataChanged(Me, e)

                Else
                    ' キャンセルだったら、編集前のIteｍとする
                    Me.GetObject(intObjectIndex) = objMailReceiveSmtpDomainInfo
                End If

                ' The dialog is disposed here after either outcome.
                .Dispose()
            End With

            objDialog = Nothing

        End Sub

        '**************************************************************
        '* Name:     lstSetting_SelectedIndexChanged
        '* Function: 他のコントロールのイネーブルを設定する
        '*
        '* Argument: sender: イベント発生オブジェクト
        '*           e: イベントの情報
        '* Return:   None
        '**************************************************************
        Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSetting.SelectedIndexChanged
            '追加、編集、削除ボタンのイネーブル設定
            SetButtonsEnabled()
        End Sub

        '**************************************************************
        '* Name:     ctmEdit_Click
        '* Function:
        '*   ClassA
        '*
        '* Argument: sender: イベント発生オブジェクト
        '*           e: イベントの情報
        '* Return:   None
        '**************************************************************
        Private Sub ctmEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmEdit_AcsD.Click
            'コンテキストMenuでのEdit実行
            btnEdit_AcsD.PerformClick()

        End Sub

        '**************************************************************
        '* Name:     lstSetting_DoubleClick
        '* Function:
        '*   ClassA
        '*
        '* Argument: sender: イベント発生オブジェクト
        '*           e: イベントの情報
        '* Return:   None
        '**************************************************************
        Private Sub lstSetting_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSetting.DoubleClick
            'ダブルクリックでのEdit実行
            btnEdit_AcsD.PerformClick()
        End Sub

        '**************************************************************
        '* Name:     ctmRemove_Click
        '* Function: コンテキストMenuでの編集
        '*
        '*
        '* Argument: sender: イベント発生オブジェクト
        '*           e: イベントの情報
        '* Return:   None
        '**************************************************************
        Private Sub ctmRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmRemove.Click
            'コンテキストMenuでのRemove実行
            btnDelete_Acs.PerformClick()

        End Sub

        '**************************************************************
        '* Name:    chkEnable_Acs_CheckedChanged
        '*
        '*
        '* Argument: sender: イベント発生オブジェクト
        '*           e: イベントの情報
        '* Return:   None
        '**************************************************************
        Private Sub chkEnable_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkEnable_Acs.CheckedChanged
            ' Any change of the checkbox, including one caused when SetData loads a different
            ' value, raises DataChanged.
            RaiseEvent DataChanged(Me, e)
        End Sub

#End Region

        Public Function GetText() As String
            ' Empty text when the control is enabled or the display setting says to show values;
            ' otherwise the no-setting message from the parameter info.
            If (Me.Enabled = True) Or Common.CConst.GetDoDispValueOnSpread(myDispSpread) Then
                Return ""
            Else
                Return myParameterInfo.GetNoSettingMessage()
            End If
        End Function


        'スプレッドに値をセット( aaa, bbb, ccc, ddd,) 
        Public Function CreateValueList(ByVal _MailReceiveSmtpDomain As CMailReceiveSmtpDomain) As String
            ' Output is the entry count, then IsEntry and Domain for each entry, then IsEnable,
            ' each followed by a comma; e.g. one registered entry example.com with filtering on
            ' gives "1,True,example.com,True,".
            Dim strData1 As String = ""
            Dim strData2 As String = ""

            ' A null object gives just "0,"; a null list gives a count of 0 but still appends
            ' IsEnable, e.g. "0,False,".
            If _MailReceiveSmtpDomain Is Nothing = True Then
                strData1 = "0"

            Else
                If _MailReceiveSmtpDomain.DomainInfoList Is Nothing = True Then
                    strData1 = "0"
                Else
                    strData1 = _MailReceiveSmtpDomain.DomainInfoList.Count.ToString

                    For Each objMailReceiveSmtpDomainInfo As CMailReceiveSmtpDomainInfo In _MailReceiveSmtpDomain.DomainInfoList
                        With objMailReceiveSmtpDomainInfo
                            strData2 &= .IsEntry.ToString & ","
                            strData2 &= .Domain & ","
                        End With
                    Next
                End If
                strData2 &= _MailReceiveSmtpDomain.IsEnable.ToString & ","

            End If

            Return strData1 & "," & strData2

        End Function

        ''' <summary>
        ''' Same choice as GetData: the edited list while the control is enabled, the SetData
        ''' snapshot while it is disabled.
        ''' </summary>
        Public Function GetValue() As String
            If Me.Enabled = True Then
                Return CreateValueList(myMailReceiveSmtpDomain)
            Else
                Return CreateValueList(myOriginalMailReceiveSmtpDomain)
            End If
        End Function


    End Class
End Namespace
