' Shows the SMTP authentication entries of one mail-receive setting in a list view and lets the
' user add, edit and blank entries through a dialog and a context menu. InitControl must run
' before SetData, because SetData draws the list with the column collection and parameter info
' that InitControl builds. SetData keeps the caller's object as the working copy, which every edit
' changes, and also keeps a Copy() snapshot. GetData and GetValue hand back the working copy while
' the control is enabled and the snapshot while it is disabled. Every accepted change renumbers
' the entries, redraws the list, refreshes the buttons and raises DataChanged.
Option Explicit On 

Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports ds_device = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting
Imports ds_param = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library.CListViewComparar

Namespace GUI.MdiChild.AdminSetting.UserControl
Public Class UCtlAdminListMailReceiveSmtpAuth

    ''' <summary>
    ''' Raised only after the user confirms an add, an edit or a delete, so the owner can react to
    ''' changes in the working copy.
    ''' </summary>
    Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

#Region "Constants"
    '-- カラム番号 --
    '   ※CreateListColumns で定義するカラム順と合わせる。
    Private Const SUBITEM_NUMBER As Integer = 0                 'Number
    ''' <summary>
    ''' These values act both as column positions and as the item IDs that GetItemData switches on,
    ''' so a column's ItemNo of 1 selects the user name.
    ''' </summary>
    Private Const SUBITEM_NAME As Integer = 1                     'User Name
    Private Const SUBITEM_PASSWORD As Integer = 2         'Password Agreement

#End Region

#Region "Member"
    ''' <summary>
    ''' Supplies the dialog's parameters, the message-box title, the "set"/"not set" captions and
    ''' the no-setting message, so it must be assigned by InitControl before any drawing.
    ''' </summary>
    Private myParameterInfo As CParameterInfo
    ''' <summary>
    ''' Holds the total number of list entries, including entries whose IsEntry is false, as
    ''' recomputed by GetDataCount after each redraw.
    ''' </summary>
    Private myDataCount As Integer

    ''' <summary>
    ''' When GetDoDispValueOnSpread reports true for this value, GetText returns an empty string
    ''' even while the control is disabled.
    ''' </summary>
    Private myDispSpread As CConst.DoDispValueOnSpread

    '２重に管理していて同期が取れなくなると怖いのでデバイス定義は１つにしておきます
    Private myMailReceiveSmtp As ds_device.Network.CMailReceiveSmtp
    ''' <summary>
    ''' Snapshot taken by SetData; it is never edited here and is what GetData and GetValue report
    ''' while the control is disabled.
    ''' </summary>
    Private myOriginalMailReceiveSmtp As ds_device.Network.CMailReceiveSmtp

    'リストのコラム定義用
    Private myListColumnCollection As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.MainControl.CListView.CListColumnCollection

    Private myMessageBox As CMessageBox

    '件数表示リソース
    Private myDispCounterResource As String
#End Region

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

#Region "Property"
    ''' <summary>
    ''' ヘルプテキストのGET・SET
    ''' </summary>
    ''' <value>ヘルプテキスト</value>
    ''' <returns>ヘルプテキスト</returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' 　100316　v9.0用に変更
    ''' </history>
    Public Property HelpText() As String

        Get
            ' The help text is stored only in the detail label, so reading the property returns
            ' whatever the label currently shows.
            Return lblDetail.Text
        End Get
        Set(ByVal Value As String)
            lblDetail.Text = Value
        End Set
    End Property
#End Region

#Region "公開メソッド"
    ''' <summary>
    ''' 詳細情報を初期化する
    ''' </summary>
    ''' <param name="_MailReceiveSmtp"></param>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' [2010/05/31]V9.0用に変更
    ''' </history>
    Public Sub SetData(ByVal _MailReceiveSmtp As ds_device.Network.CMailReceiveSmtp)
        ' The working copy is the caller's own object, so list edits change that object directly;
        ' the caller sees them even before it calls GetData.
        myMailReceiveSmtp = _MailReceiveSmtp
        ' Copy() is taken before any edit can happen, so the snapshot reflects the state at load
        ' time.
        myOriginalMailReceiveSmtp = _MailReceiveSmtp.Copy()
        DispListView()
    End Sub

    ''' <summary>
    ''' ListViewにデータを設定する
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' [2010/05/31]V9.0用に変更
    ''' </history>
    Public Sub DispListView()

        ' Rebuilds every row from the working list; the row's Tag records the list position that
        ' GetObject later uses to reach the entry.
        Dim index As Integer
        Dim sortindex As Integer = 0
        Dim Item As ds_param.CMailReceiveSmtpAuthSetting
        Dim ListItem As ListViewItem

        Cursor = Cursors.WaitCursor

        With Me.lstSetting
            .BeginUpdate()
            ' Clearing first means no row is selected afterwards, so the later check selects the
            ' first row whenever the list has any rows.
            .Items.Clear()

            '-- ListView のソートをクリア --
            .ListViewItemSorter = Nothing
            '追加したdeviceオブジェクト側からの参照用
            If myMailReceiveSmtp.MailReceiveSmtpAuthentication.SmtpAuthSettingList Is Nothing = False Then
                ' A Nothing list leaves the view empty; GetDataCount and CreateValueList treat it
                ' as zero entries as well.
                For Each Item In myMailReceiveSmtp.MailReceiveSmtpAuthentication.SmtpAuthSettingList
                    If IsView(Item) = True Then
                        ' The first column's ItemNo fills the row's main text and each further
                        ' column adds a subitem, so the cell order follows the column collection,
                        ' not the SUBITEM constants.
                        ListItem = .Items.Add(GetItemData(Item, myListColumnCollection.Item(SUBITEM_NUMBER).ItemNo))
                        With ListItem
                            For index = 1 To myListColumnCollection.Count - 1
                                .SubItems.Add(GetItemData(Item, myListColumnCollection.Item(index).ItemNo))

                            Next index

                            ' sortindex counts only rows that were added, and IsView returns True
                            ' for every entry, so for three entries the Tags are 0, 1 and 2. Each
                            ' Tag matches both the row index and the list position.
                            .Tag = sortindex
                            sortindex = sortindex + 1
                        End With
                    End If
                Next Item
            End If

            '先頭項目を選択状態としておく
            .EndUpdate()
            ' The selection is made after EndUpdate, so SelectedIndexChanged fires and refreshes
            ' the buttons before the explicit SetButtonsEnabled call below.
            If .Items.Count > 0 Then
                If .SelectedItems.Count = 0 Then
                    .Items(0).Selected() = True
                End If
            End If

        End With

        ' The buttons, the count and the label are refreshed after the rows are rebuilt, because
        ' each of them reads the new row count or the new selection.
        SetButtonsEnabled()
        ' 件数を取得する
        GetDataCount()
        '件数表示
        DispCounter()

        Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' 件数表示する
    ''' </summary>
    Private Sub DispCounter()
        ' The counter shows the current count against a fixed upper bound of 10, the same bound
        ' IsFull uses; for example, four entries fill in "4" and "10".
        Me.lblCount.Text = String.Format(myDispCounterResource, CInt(Me.myDataCount).ToString, CInt(10).ToString)

    End Sub

    ''' <summary>
    ''' 件数を取得する
    ''' </summary>
    Private Sub GetDataCount()
        ' The count is read from the data list, not from the view, so it matches the number of
        ' rows only while every entry is shown.
        If Me.myMailReceiveSmtp.MailReceiveSmtpAuthentication.SmtpAuthSettingList Is Nothing Then
            Me.myDataCount = 0
        Else
            Me.myDataCount = CInt(Me.myMailReceiveSmtp.MailReceiveSmtpAuthentication.SmtpAuthSettingList.Count)
        End If
    End Sub

    ''' <summary>
    ''' ボタンのEnabled制御
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' [2010/05/31]V9.0用に変更
    ''' </history>
    Public Sub SetButtonsEnabled()
        ' Add stays enabled while fewer than 10 rows exist, and Edit is enabled only for exactly
        ' one selected row, since the edit handler reads only the first selected index. Delete
        ' needs at least one selected row whose entry has IsEntry set.
        Dim index As Integer
        ' リスト上に１つも選択されていない
        With Me.lstSetting
            Select Case .SelectedItems.Count
                Case 0
                    '追加ボタンは常時使える
                    SetEnabledAddButton(Not IsFull())

                    ' 選択されていないので、編集、削除は使用不可
                    SetEnabledEditButton(False)
                    SetEnabledDeleteButton(False)
                Case 1
                    '追加ボタンは常時使える
                    SetEnabledAddButton(Not IsFull)
                    ' １つ選択されているので、編集、削除は使用可
                    SetEnabledEditButton(True)
                    ' Me(...) goes through the default GetObject property with the row index,
                    ' which works because row index and list position coincide.
                    If Me(.SelectedItems(0).Index).IsEntry = True Then
                        SetEnabledDeleteButton(True)
                    Else
                        SetEnabledDeleteButton(False)
                    End If
                Case Else
                    '追加ボタンは常時使える
                    SetEnabledAddButton(Not IsFull)
                    ' 複数選択の場合は 編集はしない
                    SetEnabledEditButton(False)
                    SetEnabledDeleteButton(False)
                 
                    ' With several rows selected, Delete is enabled as soon as one selected entry
                    ' has IsEntry true; for example, rows 0 (false) and 2 (true) enable it.
                    For Each index In .SelectedIndices
                        If Me(index).IsEntry = True Then
                            SetEnabledDeleteButton(True)
                            Exit For
                        End If
                    Next
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Full means 10 or more rows in the view; at 9 rows Add is still offered, and at 10 it is
    ''' disabled.
    ''' </summary>
    Private Function IsFull() As Boolean
        With Me.lstSetting
            If .Items.Count < 10 Then
                Return False
            Else
                Return True
            End If
        End With
    End Function

    ''' <summary>
    ''' EnableがFalseになった場合でもBackColorが変わらないようにする
    ''' </summary>
    ''' <param name="blnEnable">EnabledプロパティにセットするBoolean</param>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' [2010/05/31]V9.0用に変更
    ''' </history>
    Private Sub SetEnabledAddButton(ByVal blnEnable As Boolean)

        ' 追加ボタンのEnable設定(右クリックのメニューも同様)
        Me.btnAdd_AcsD.Enabled = blnEnable
        Me.ctmAppend_AcsD.Enabled = blnEnable

    End Sub

    ''' <summary>
    ''' EnableがFalseになった場合でもBackColorが変わらないようにする
    ''' </summary>
    ''' <param name="blnEnable">EnabledプロパティにセットするBoolean</param>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' [2010/05/31]V9.0用に変更
    ''' </history>
    Private Sub SetEnabledEditButton(ByVal blnEnable As Boolean)

        ' 編集ボタンのEnable設定(右クリックのメニューも同様)
        Me.btnEdit_AcsD.Enabled = blnEnable
        Me.ctmEdit_AcsD.Enabled = blnEnable

    End Sub

    ''' <summary>
    ''' EnableがFalseになった場合でもBackColorが変わらないようにする
    ''' </summary>
    ''' <param name="blnEnable">EnabledプロパティにセットするBoolean</param>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' [2010/05/31]V9.0用に変更
    ''' </history>
    Private Sub SetEnabledDeleteButton(ByVal blnEnable As Boolean)

        ' 削除ボタンのEnable設定(右クリックのメニューも同様)
        Me.btnDelete_Acs.Enabled = blnEnable
        Me.ctmRemove.Enabled = blnEnable

    End Sub

    ''' <summary>
    ''' 項目ID毎にアイテムデータを取得する
    ''' </summary>
    ''' <param name="objMailReceiveSmtpAuthSetting">データ元オブジェクト</param>
    ''' <param name="intItemNo">項目ID（列順とは無関係）</param>
    ''' <returns></returns>
    ''' <remarks>コラムの項目定義を行う
    ''' </remarks>
    ''' <history>
    ''' [2010/05/31]V9.0用に変更
    ''' </history>
    Private Function GetItemData(ByVal objMailReceiveSmtpAuthSetting As ds_param.CMailReceiveSmtpAuthSetting, ByVal intItemNo As Integer) As String

        ' Maps an item ID to display text: 0 gives the entry's Index string, 1 its user name, 2 a
        ' "set"/"not set" caption from the parameter info, and any other ID an empty cell.
        With objMailReceiveSmtpAuthSetting
            Select Case intItemNo
                Case 0
                    Return .Index
                Case 1
                    Return .User
                Case 2
                    'Password Agreement
                    If .IsPasswordEnable = True Then
                        Return myParameterInfo.MsgFuncSetting
                    Else
                        Return myParameterInfo.MsgFuncNoSetting
                    End If
                Case Else
                    Return ""
            End Select
        End With

    End Function

    ''' <summary>
    ''' 表示・非表示項目を設定する
    ''' </summary>
    ''' <param name="objMailReceiveSmtpAuthSetting">対象オブジェクト</param>
    ''' <returns>True：表示(or エラー) / False：非表示</returns>
    ''' <remarks>
    '''（１）条件は Or 
    ''' </remarks>
    ''' <history>
    ''' [2010/05/31]V9.0用に変更
    ''' </history>
    Private Function IsView(ByVal objMailReceiveSmtpAuthSetting As ds_param.CMailReceiveSmtpAuthSetting) As Boolean
        With objMailReceiveSmtpAuthSetting
            Return True
        End With

    End Function

    ''' <summary>
    ''' ListViewの項目を更新する
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' [2010/05/31]V9.0用に変更
    ''' </history>
    Private Sub UpDateListView()
        Dim objListItem As ListViewItem

        For Each objListItem In Me.lstSetting.Items
            DispListViewItem(objListItem)
        Next objListItem
    End Sub

    ''' <summary>
    ''' 指定された ListView の項目を更新する
    ''' </summary>
    ''' <param name="objListViewItem">更新する ListViewItem オブジェクト</param>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' [2010/05/31]V9.0用に変更
    ''' </history>
    Private Sub DispListViewItem(ByVal objListViewItem As ListViewItem)
        ' Refreshes the cells of an existing row in place and relies on the row already having one
        ' subitem per column, as DispListView creates it.
        Dim intColumn As Integer
        Dim intSubItemNo As Integer
        Dim objMailReceiveSmtpAuthSetting As ds_param.CMailReceiveSmtpAuthSetting

        ' The row's Tag, not its position, selects the entry whose values are written into the
        ' cells.
        objMailReceiveSmtpAuthSetting = Me.GetObject(Me.GetObjectIndex(objListViewItem))
        With objListViewItem
            intSubItemNo = 0

            '先頭カラム（開始位置）
            .SubItems(intSubItemNo).Text = GetItemData(objMailReceiveSmtpAuthSetting, myListColumnCollection.Item(SUBITEM_NUMBER).ItemNo)

            For intColumn = 1 To myListColumnCollection.Count - 1
                intSubItemNo = intSubItemNo + 1
                .SubItems(intSubItemNo).Text = GetItemData(objMailReceiveSmtpAuthSetting, myListColumnCollection.Item(intColumn).ItemNo)
            Next intColumn

        End With

    End Sub

    ''' <summary>
    ''' The Tag is stored as an Integer by DispListView, so CInt simply unboxes it back to the list
    ''' position.
    ''' </summary>
    Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) As Integer
        Return CInt(intListViewItem.Tag)
    End Function

    ''' <summary>
    ''' Default property, so Me(i) reads or replaces the i-th entry of the working list; setting it
    ''' swaps the whole entry object at that position.
    ''' </summary>
    Default Friend Property GetObject(ByVal intObjectIndex As Integer) As ds_param.CMailReceiveSmtpAuthSetting
        Get
            Return Me.myMailReceiveSmtp.MailReceiveSmtpAuthentication.SmtpAuthSettingList.Item(intObjectIndex)
        End Get
        Set(ByVal Value As ds_param.CMailReceiveSmtpAuthSetting)
            Me.myMailReceiveSmtp.MailReceiveSmtpAuthentication.SmtpAuthSettingList.Item(intObjectIndex) = Value
        End Set
    End Property

    ''' <summary>
    ''' 細項目情報を設定する
    ''' </summary>
    ''' <param name="_MailReceiveSmtp"></param>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' [2010/05/31]V9.0用に変更
    ''' </history>
    Public Sub GetData(ByRef _MailReceiveSmtp As ds_device.Network.CMailReceiveSmtp)
        ' Hands over the authentication object by reference instead of copying its fields; a
        ' disabled control reports the snapshot so that edits made in the working copy are not
        ' returned.
        If Me.Enabled = True Then
            _MailReceiveSmtp.MailReceiveSmtpAuthentication = Me.myMailReceiveSmtp.MailReceiveSmtpAuthentication
        Else
            _MailReceiveSmtp.MailReceiveSmtpAuthentication = Me.myOriginalMailReceiveSmtp.MailReceiveSmtpAuthentication
        End If
    End Sub

    ''' <summary>
    ''' SmtpAuth情報の文字列を取得する
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' [2010/05/31]V9.0用に変更
    ''' </history>
    Public Function GetText() As String
        ' Returns text only for a disabled control whose spread-display flag is off; in every
        ' other case it returns an empty string.
        If Me.Enabled = True Or CConst.GetDoDispValueOnSpread(Me.myDispSpread) = True Then
            Return ""
        Else
            Return Me.myParameterInfo.GetNoSettingMessage()
        End If
    End Function

    ''' <summary>
    ''' SmtpAuth情報の比較用文字列を取得する
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' [2010/05/31]V9.0用に変更
    ''' </history>
    Public Function CreateValueList(ByVal _MailReceiveSmtpAuthentication As ds_param.CMailReceiveSmtpAuthentication) As String
        'SmtpAuth情報の比較用文字列を取得する
        Dim ManageListValue As String = ""
        ' The result is the entry count, a comma, then for each entry IsEntry, User and
        ' IsPasswordEnable, each followed by a comma. The password follows only when
        ' IsPasswordEnable is true.
        Dim ApplicationListValue As String = ""

        Dim Item As ds_param.CMailReceiveSmtpAuthSetting
        Dim iListCount As Integer

        ' A Nothing list gives the count "0" with no entries, so the result is "0,".
        If _MailReceiveSmtpAuthentication.SmtpAuthSettingList Is Nothing Then
            ManageListValue = "0"
        Else
            iListCount = _MailReceiveSmtpAuthentication.SmtpAuthSettingList.Count
            ManageListValue = iListCount.ToString
            For Each Item In _MailReceiveSmtpAuthentication.SmtpAuthSettingList
                With (Item)
                    ' Example: entries (True, "a", True, "p") and (False, "b", False) give
                    ' "2,True,a,True,p,False,b,False,".
                    ApplicationListValue = ApplicationListValue & .IsEntry.ToString & ","
                    ApplicationListValue = ApplicationListValue & .User & ","
                    ApplicationListValue = ApplicationListValue & .IsPasswordEnable.ToString & ","
                    If .IsPasswordEnable = True Then
                        ApplicationListValue = ApplicationListValue & .Password & ","
                    End If
                End With
            Next
        End If


        ' Two lists compare equal through this string only when their counts, flags, users and
        ' enabled passwords all match, because the password is left out when it is disabled.
        Return ManageListValue & "," & ApplicationListValue

    End Function

    ''' <summary>
    ''' SmtpAuth情報の比較用文字列を取得する
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' [2010/05/31]V9.0用に変更
    ''' </history>
    Public Function GetValue() As String
        'SmtpAuth情報の比較用文字列を取得する
        If Me.Enabled = True Then
            ' Builds the comparison string from the same source GetData would return, so value
            ' checks and saved data agree.
            Return CreateValueList(Me.myMailReceiveSmtp.MailReceiveSmtpAuthentication)
        Else
            Return CreateValueList(Me.myOriginalMailReceiveSmtp.MailReceiveSmtpAuthentication)
        End If

    End Function


    ''' <summary>
    ''' 初期化処理
    ''' </summary>
    ''' <param name="objToolTip"></param>
    ''' <param name="objParameterInfo"></param>
    ''' <remarks></remarks>
    ''' <history>
    ''' [2010/05/31]V9.0用に変更
    ''' </history>
    Public Sub InitControl(ByRef objToolTip As ToolTip, _
                ByVal objParameterInfo As CParameterInfo, Optional ByVal enmDispSpread As CConst.DoDispValueOnSpread = CConst.DoDispValueOnSpread.Yes)


        ' Stores the parameter info first, because the message box and later drawing read it.
        myParameterInfo = objParameterInfo
        Me.myDispSpread = enmDispSpread

        ' The columns must exist before InitListView, since ResetListColumns adds a list-view
        ' column for each defined column.
        Call CreateListColumns()
        Call Me.InitListView()

        myMessageBox = New CMessageBox(objParameterInfo.MessageBoxTitle)

        'リソース取得
        myDispCounterResource = CResource.GetResource("Disp_Counter", "", "")

        'V9標準へ対応
        Me.btnAdd_AcsD.Visible = False
        ' Hiding these leaves adding reachable only through code paths that call the Add button,
        ' and hides the counter even though DispListView still updates its text.
        Me.ctmAppend_AcsD.Visible = False

        Me.lblCount.Visible = False

        ' The context-menu captions use resource keys formed from a fixed prefix plus the control
        ' name.
        Me.ctmAppend_AcsD.Text = CResource.GetResource(GetNameSpace() & "ctmAppend_AcsD", "", "")
        Me.ctmEdit_AcsD.Text = CResource.GetResource(GetNameSpace() & "ctmEdit_AcsD", "", "")
        Me.ctmRemove.Text = CResource.GetResource(GetNameSpace() & "ctmRemove", "", "")

    End Sub

    ''' <summary>
    ''' Returns the fixed resource-key prefix that InitControl joins to each menu item name.
    ''' </summary>
    Private Function GetNameSpace() As String
        Return "DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpMailReseiveSmtpSetting.pnlDetail.grpSetting.ctlMlRcvSmtpAuthSetting."

    End Function

    ''' <summary>
    ''' ListViewのイニシャライズ処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' [2010/05/31]V9.0用に変更
    ''' </history>
    Private Sub InitListView()

        ' ListView 設定
        CFormUtility.SetListViewStyle(Me.lstSetting, Me.EditContextMenu, Nothing, True)

        '' 列の登録。すべて項目名にしておく。
        Call Me.ResetListColumns()
    End Sub

    ''' <summary>
    ''' Rebuilds the view's columns from the column collection in collection order.
    ''' </summary>
    Private Sub ResetListColumns()
        With Me.lstSetting
            Dim objColumn As MainControl.CListView.CListColumn

            ' ListView.Clear removes both the rows and the columns, so the columns are added back
            ' from scratch.
            .Clear()

            For Each objColumn In Me.myListColumnCollection
                objColumn.AddColumn(.Columns)
            Next
        End With
    End Sub

    ''' <summary>
    ''' コラムの項目定義を行う
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' [2010/05/31]V9.0用に変更
    ''' </history>
    Private Sub CreateListColumns()
        ' Each call replaces the collection with a new one, so the three columns are not
        ' duplicated if InitControl runs again.
        Me.myListColumnCollection = New MainControl.CListView.CListColumnCollection

        With Me.myListColumnCollection
            '.AddColumn(Id順, リソースID, 幅, Horizon align, visible)
            .Add(New MainControl.CListView.CListColumn(SUBITEM_NUMBER, CResource.GetResource("ColumnName_Number", "", ""), 30, HorizontalAlignment.Left, True))
            .Add(New MainControl.CListView.CListColumn(SUBITEM_NAME, CResource.GetResource("ListColumn_UserName", "", ""), 120, HorizontalAlignment.Left, True))
            .Add(New MainControl.CListView.CListColumn(SUBITEM_PASSWORD, CResource.GetResource("ColumnName_PasswordAgreement", "", ""), 90, HorizontalAlignment.Left, True))


        End With
    End Sub

    ''' <summary>
    ''' 削除ボタン押下処理
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    ''' <history>
    ''' [2010/05/31]V9.0用に変更
    ''' </history>
    Private Sub btnDelete_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete_Acs.Click
        ' Delete does not shrink the list: each selected entry is replaced with a new default
        ' object, so three entries stay three.
        Dim index As Integer

        '削除するか否かのメッセージ表示
        If Me.myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem") <> DialogResult.Yes Then
            Exit Sub
        End If

        ' A selected row index is used directly as the list position, which relies on rows and
        ' entries lining up.
        For Each index In Me.lstSetting.SelectedIndices
            '選択された項目を初期状態に設定し直す
            Me.GetObject(index) = New ds_param.CMailReceiveSmtpAuthSetting()
        Next

        ' After deleting rows 0 and 2 of three, renumbering gives the replacement objects the
        ' Index strings "1" and "3", so every entry is numbered again before the redraw.
        SetNumber()

        ' 表示（再表示）
        DispListView()

        ' 選択状態クリア
        Me.lstSetting.SelectedItems.Clear()

        ' ボタンのEnabled制御
        SetButtonsEnabled()

        'スピードコード対応
        RaiseEvent DataChanged(Me, e)

    End Sub

    ''' <summary>
    ''' Numbers the entries 1, 2, 3… in list order and stores each number as a string in Index,
    ''' which the first column then shows.
    ''' </summary>
    Private Sub SetNumber()
        Dim index As Integer = 1
        For Each SmtpAuthSetting As ds_param.CMailReceiveSmtpAuthSetting In Me.myMailReceiveSmtp.MailReceiveSmtpAuthentication.SmtpAuthSettingList
            SmtpAuthSetting.Index = index.ToString
            index = index + 1
        Next
    End Sub

    ''' <summary>
    ''' 編集ボタン押下処理
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    ''' <history>
    ''' [2010/05/31]V9.0用に変更
    ''' </history>
    Private Sub btnEdit_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit_AcsD.Click
        ' Edits a Copy() of the entry, so cancelling the dialog leaves the working list untouched.
        Dim fdlg As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.SmtpSetting.FSmtpAuthSetting
        Dim nSelectIndex As Integer
        Dim nObjectIndex As Integer

        ' The handler relies on a selected row to exist; the Edit button is enabled only with
        ' exactly one selection.
        nSelectIndex = Me.lstSetting.SelectedIndices(0)
        nObjectIndex = GetObjectIndex(Me.lstSetting.Items(nSelectIndex))

        fdlg = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.SmtpSetting.FSmtpAuthSetting(Me.myParameterInfo)

        With fdlg
            ' The dialog works on a copy, and only an OK result writes a further copy back into
            ' the working list.
            .EditMailReceiveSmtpAuthSetting = GetObject(nObjectIndex).Copy()
            If .ShowDialog() = DialogResult.OK Then
                ' Replacing the entry creates a new object, so SetNumber runs again to give it its
                ' Index before the single row is redrawn.
                GetObject(nObjectIndex) = .EditMailReceiveSmtpAuthSetting.Copy()
                SetNumber()
                DispListViewItem(Me.lstSetting.Items(nSelectIndex))
                ' 選択状態を持続
                Me.lstSetting.Focus()
                ' Enableのコントロール
                Me.SetButtonsEnabled()

                'スピードコード対応
                RaiseEvent DataChanged(Me, e)
            End If
            ' The dialog is disposed whichever result it returned.
            .Dispose()
        End With

    End Sub

    ''' <summary>
    ''' 追加ボタン押下処理
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    ''' <history>
    ''' [2010/05/31]V9.0用に変更
    ''' </history>
    Private Sub btnAdd_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd_AcsD.Click
        Dim fdlg As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.SmtpSetting.FSmtpAuthSetting

        fdlg = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.SmtpSetting.FSmtpAuthSetting(Me.myParameterInfo)

        With fdlg
            .EditMailReceiveSmtpAuthSetting = New ds_param.CMailReceiveSmtpAuthSetting()
            ' The proposed number is the row count plus one; for example, 3 rows propose "4", and
            ' SetNumber confirms it after the entry is appended.
            .EditMailReceiveSmtpAuthSetting.Index = (Me.lstSetting.Items.Count + 1).ToString
            If .ShowDialog() = DialogResult.OK Then
                ' The entry is appended at the end, so after the full redraw the last row is the
                ' new one and is selected below.
                Me.myMailReceiveSmtp.MailReceiveSmtpAuthentication.SmtpAuthSettingList.Add(.EditMailReceiveSmtpAuthSetting.Copy)
                'リストから取得した値は無効になってしまうため
                SetNumber()
                '画面表示項目設定
                DispListView()

                ' 選択状態クリア
                Me.lstSetting.SelectedItems.Clear()
                ' 追加したオブジェクトを選択状態に変更
                Me.lstSetting.Items(Me.lstSetting.Items.Count - 1).Selected() = True
                ' Enableのコントロール
                SetButtonsEnabled()


                'スピードコード対応
                RaiseEvent DataChanged(Me, e)
            End If
            .Dispose()
        End With

    End Sub

    ''' <summary>
    ''' ListViewの選択が変更された
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    ''' <history>
    ''' [2010/05/31]V9.0用に変更
    ''' </history>
    Private Sub lstSetting_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSetting.SelectedIndexChanged
        '--------------------------------------------------
        ' ボタンのEnabled制御
        '--------------------------------------------------
        SetButtonsEnabled()
    End Sub

    ''' <summary>
    ''' contextmenuの追加ボタン押下処理
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    ''' <history>
    ''' [2010/05/31]V9.0用に変更
    ''' </history>
    Private Sub ctmAppend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmAppend_AcsD.Click
        ' Routes the menu item through the Add button so both run the same handler.
        Me.btnAdd_AcsD.PerformClick()
    End Sub

    ''' <summary>
    ''' contextmenuの編集ボタン押下処理
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    ''' <history>
    ''' [2010/05/31]V9.0用に変更
    ''' </history>
    Private Sub ctmEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmEdit_AcsD.Click
        ' Routes the menu item through the Edit button, which also serves double-clicks on the
        ' list.
        Me.btnEdit_AcsD.PerformClick()
    End Sub

    ''' <summary>
    ''' contextmenuの削除ボタン押下処理
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    ''' <history>
    ''' [2010/05/31]V9.0用に変更
    ''' </history>
    Private Sub ctmRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmRemove.Click
        ' Routes the menu item through the Delete button so the same confirmation prompt is shown.
        Me.btnDelete_Acs.PerformClick()
    End Sub


    ''' <summary>
    ''' Twinclickで編集ボタンを押す
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    ''' <history>
    ''' [2010/05/31]V9.0用に変更
    ''' </history>
    Private Sub lstSetting_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSetting.DoubleClick
        '--------------------------------------------------
        ' 編集ボタンを実行する
        '--------------------------------------------------

        Me.btnEdit_AcsD.PerformClick()

    End Sub
#End Region


End Class
End Namespace
