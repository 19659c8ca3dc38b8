' Shows the PFS entries of an IPsec settings object as rows in a list view, lets the user add,
' edit and delete them through a dialog, and hands the result back as an object or as a
' comma-separated value string. InitControl must run before SetData, because DispListView reads
' the column collection, the parameter info and the resource strings that it loads. SetData keeps
' the caller's settings object as the live data, which every add, edit and delete changes in
' place, and keeps a Copy of it as the value to return when the control is disabled. Each row's
' Tag holds the position of its entry in the PFS list, and the button handlers use that Tag to
' reach the entry behind a row. Each change redraws the list and raises DataChanged.
Option Strict On
Option Explicit On 

Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.MainControl
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.MainControl.CListView
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library

Namespace GUI.MdiChild.AdminSetting.UserControl
Public Class UCtlAdminListPfs
    '----------------------------------------------------------------------
    '   定数定義
    '----------------------------------------------------------------------
    Private Const SUBITEM_NUMBER As Integer = 0
    Private Const SUBITEM_PERFECT As Integer = 1
    Private Const SUBITEM_ADDRESS As Integer = 2
    Private Const SUBITEM_PRE_SHAREDKEY As Integer = 3
    Private Const SUBITEM_CAPSULE As Integer = 4
    '----------------------------------------------------------------------
    '   メンバー変数定義
    '----------------------------------------------------------------------
    Private myParameterInfo As CParameterInfo
    ''' <summary>
    ''' Number of entries in the PFS list, counted by GetDataCount. It is 0 when the list is
    ''' Nothing, and DispCounter shows it.
    ''' </summary>
    Private myDataCount As Integer
    ''' <summary>
    ''' Passed to Common.CConst.GetDoDispValueOnSpread in GetText; when that returns True, GetText
    ''' returns an empty string even if the control is disabled.
    ''' </summary>
    Private myDispSpread As Common.CConst.DoDispValueOnSpread
    ''' <summary>
    ''' The caller's own settings object, not a copy, so deletes, adds and edits made here change
    ''' the caller's data at once.
    ''' </summary>
    Private myTcpipGeneral As DataObjectV511s.Device.AdminSetting.Network.CTcpipGeneral
    ''' <summary>
    ''' Snapshot taken in SetData, before any edit. GetData and GetValue fall back to it while the
    ''' control is disabled.
    ''' </summary>
    Private myOriginalTcpipGeneral As DataObjectV511s.Device.AdminSetting.Network.CTcpipGeneral
    ''' <summary>
    ''' Built by CreateListColumns. Its order sets both the list view's column order and the order
    ''' in which row cells are filled.
    ''' </summary>
    Private myListColumnCollection As CListView.CListColumnCollection
    Private myMessageBox As Library.CMessageBox
    '--------------------------
    Private myCapsuleMode_Off As String
    Private myCapsuleMode_Tunnel As String
    Private myCapsuleMode_TransPort As String


    '----------------------------------------------------------------------
    '   ユーザーコントロールの個数表示リソース（Ex.1/3）
    '----------------------------------------------------------------------
    Private myDispCounterResource As String

    '----------------------------------------------------------------------
    '   コンストラクタ
    '----------------------------------------------------------------------
    Public Sub New()
        ' Windows フォーム デザイナでの作成に必要です。
        InitializeComponent()
    End Sub


    '----------------------------------------------------------------------
    '   画面仕様
    '   (1) Eventを宣言
    '   (2) 動的プロパティ定義
    '   (3) 一覧表に設定内容を表示するSubプロシージャを作成
    '   (4) 一覧表に表示する設定項目をDataObjectから取得するFunctionプロシージャを作成
    '   (5) 設定項目未設定時の文言取得Functionプロシージャを作成
    '   (6) 一覧表に表示する1IPアドレスを生成するFunctionプロシージャを作成
    '   (7) 1行選択時、ボタンのEnabled状態をセットするSubプロシージャを作成
    '   (8) 内容変更時、前の状態を保持するリストビューコントロールを作成
    '   (9) Xmlへの書き出しを行うプロシージャを作成
    '----------------------------------------------------------------------
    Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    '----------------------------------------------------------------------
    '   (2) 動的プロパティ定義
    '----------------------------------------------------------------------
    '   ヘルプメッセージ
    Public Property HelpText() As String
        Get
            ' HelpText only wraps the detail label's text; nothing else in this control reads it.
            Return lblDetail.Text
        End Get
        Set(ByVal Value As String)
            lblDetail.Text = Value
        End Set
    End Property

    '----------------------------------------------------------------------
    '   (3) 一覧表に設定内容を表示するSubプロシージャを作成
    '----------------------------------------------------------------------
    '   項目数分ループする
    '       項目は番号、利用選択Pfs、アドレス
    '----------------------------------------------------------------------
    Public Sub SetData(ByVal _TcpipGeneral As DataObjectV511s.Device.AdminSetting.Network.CTcpipGeneral)
        ' Stores the reference, so from here on the control edits the caller's object directly.
        myTcpipGeneral = _TcpipGeneral
        ' The copy must be taken before DispListView or any edit, so that it keeps the state as
        ' passed in.
        myOriginalTcpipGeneral = _TcpipGeneral.Copy
        '----------------------------------------------------------------------
        '   一覧表に設定内容を表示
        '----------------------------------------------------------------------
        DispListView()
    End Sub


    ''' <summary>
    ''' Rebuilds every row from the PFS list. The list's order is each row's Tag, which makes the
    ''' Tag equal the collection index. It then selects the first row, refreshes the buttons and
    ''' refreshes the count label. Add and delete call it after changing the list.
    ''' </summary>
    Public Sub DispListView()
        Dim lngLoopCounter As Integer
        Dim lngListCounter As Integer = 0
        Dim objListViewItem As ListViewItem
        Dim objAddressInfo As DataObjectV511s.Device.AdminSetting.Network.Parameter.CPfsInfo

        Me.Cursor = Cursors.WaitCursor

        With lstSetting
            ' BeginUpdate and EndUpdate suspend repainting while rows are rebuilt, so the list
            ' redraws once at the end.
            .BeginUpdate()
            '   リストビュー内容のクリア
            .Items.Clear()
            '   リスト内ソート条件のクリア
            .ListViewItemSorter = Nothing
            '
            If myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList Is Nothing = False Then
                ' A Nothing list leaves the view empty. GetDataCount and CreateValueList treat
                ' Nothing as zero entries in the same way.
                For Each objAddressInfo In myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList
                    If IsView(objAddressInfo) Then
                        ' The first column's value becomes the item text. With the columns
                        ' CreateListColumns builds, this is the entry's Index string.
                        objListViewItem = .Items.Add(GetItemData(objAddressInfo, myListColumnCollection(SUBITEM_NUMBER).ItemNo))
                        With objListViewItem
                            ' The remaining columns fill subitems in column order, so subitem k
                            ' shows column k.
                            For lngLoopCounter = SUBITEM_PERFECT To myListColumnCollection.Count - 1
                                .SubItems.Add(GetItemData(objAddressInfo, myListColumnCollection(lngLoopCounter).ItemNo))
                            Next lngLoopCounter
                            ' The Tag counts only rows that were added. Since IsView always
                            ' returns True, each Tag equals the entry's position in PfsInfoList,
                            ' which GetObjectIndex and the delete and edit handlers need.
                            .Tag = lngListCounter
                        End With
                        lngListCounter += 1
                    End If
                Next objAddressInfo
            End If
            .EndUpdate()
            '
            If .Items.Count > 0 Then
                ' Items.Clear above leaves nothing selected, so a non-empty list always ends with
                ' row 0 selected. SetButtonsEnabled then enables Edit and Delete.
                If .SelectedItems.Count = 0 Then
                    .Items(0).Selected = True
                End If
            End If
        End With
        ' Button states depend on the selection just made and on the row count, so this runs after
        ' the rows are in place.
        Call SetButtonsEnabled()
        '----------------------------------------------------------------------
        '   件数の取得
        '----------------------------------------------------------------------
        GetDataCount()
        '----------------------------------------------------------------------
        '   ユーザーコントロールの個数表示を行う（Ex.1/3）
        '----------------------------------------------------------------------
        DispCounter()

        ' The cursor goes back to default only at the end of a refresh that completes.
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub DispCounter()
        ' Fills the resource format's placeholders 0 and 1 with the entry count and the fixed
        ' maximum of 10. For example, three entries give "3" and "10".
        lblCount.Text = String.Format(myDispCounterResource, myDataCount.ToString, (10).ToString)
    End Sub

    ''' <summary>
    ''' Counts the entries in the data object rather than the rows. Both give the same number
    ''' because IsView never hides an entry.
    ''' </summary>
    Private Sub GetDataCount()
        With myTcpipGeneral
            If .Ipsec.CorrespondencePartAddress.PfsInfoList Is Nothing Then
                myDataCount = 0
            Else
                myDataCount = .Ipsec.CorrespondencePartAddress.PfsInfoList.Count
            End If
        End With
    End Sub

    '----------------------------------------------------------------------
    '   (7) 1行選択時、ボタンのEnabled状態をセットするSubプロシージャを作成
    '----------------------------------------------------------------------
    '   1行選択    ：追加・編集・削除ボタン 利用可
    '   複数行選択  ：追加・削除ボタン 　　利用可
    '   未選択      ：追加ボタン　　　　　　利用可
    ' 10個の項目が設定されていたら追加ボタンは利用不可
    '----------------------------------------------------------------------
    Public Sub SetButtonsEnabled()
        ' Selection rules: none enables only Add; one enables Add, Edit and Delete; several enable
        ' Add and Delete. In every case Add is also blocked once the list is full. Edit needs
        ' exactly one row because its handler reads only SelectedIndices(0).
        Select Case lstSetting.SelectedItems.Count
            Case 0                              '   未選択
                ' For example, with 10 rows IsFull returns True, so Add stays disabled whatever
                ' the selection.
                SetEnabledAddButton(Not IsFull)
                SetEnabledEditButton(False)
                SetEnabledDeleteButton(False)
            Case 1                              '   単一選択
                SetEnabledAddButton(Not IsFull)
                SetEnabledEditButton(True)
                SetEnabledDeleteButton(True)
            Case Else                           '   複数選択
                SetEnabledAddButton(Not IsFull)
                SetEnabledEditButton(False)
                SetEnabledDeleteButton(True)
        End Select
    End Sub
    '----------------------------------------------------------------------
    '   一覧表に項目が10件以上表示されているかどうか
    '----------------------------------------------------------------------
    Private Function IsFull() As Boolean
        ' Counts displayed rows against the fixed limit of 10. Nine rows still allow one more add,
        ' and ten or more block it.
        If lstSetting.Items.Count < 10 Then
            Return False
        Else
            Return True
        End If
    End Function
    '----------------------------------------------------------------------
    '   追加メニューの利用可否を決定するSubプロシージャ
    '   （ボタンと連動しているのでそちらも同時に設定する）
    '----------------------------------------------------------------------
    Private Sub SetEnabledAddButton(ByVal blnEnable As Boolean)
        ' Each button and its context-menu item are set together, so the menu can never allow an
        ' action the button forbids.
        btnAdd_AcsD.Enabled = blnEnable
        ctmAppend_AcsD.Enabled = blnEnable
    End Sub
    '----------------------------------------------------------------------
    '   編集メニューの利用可否を決定するSubプロシージャ
    '   （ボタンと連動しているのでそちらも同時に設定する）
    '----------------------------------------------------------------------
    Private Sub SetEnabledEditButton(ByVal blnEnable As Boolean)
        btnEdit_AcsD.Enabled = blnEnable
        ctmEdit_AcsD.Enabled = blnEnable
    End Sub
    '----------------------------------------------------------------------
    '   削除メニューの利用可否を決定するSubプロシージャ
    '   （ボタンと連動しているのでそちらも同時に設定する）
    '----------------------------------------------------------------------
    Private Sub SetEnabledDeleteButton(ByVal blnEnable As Boolean)
        btnDelete_Acs.Enabled = blnEnable
        ctmRemove.Enabled = blnEnable
    End Sub

    '----------------------------------------------------------------------
    '   (4) 一覧表に表示する設定項目をDataObjectから取得するFunctionプロシージャを作成
    '       (5) 設定項目未設定時の文言取得Functionプロシージャを作成
    '----------------------------------------------------------------------
    '   DataObjectの項目取得処理を除き、他項目と同じ
    '   DataObjectから項目の内容を取得
    '   内容が無ければ設定項目未設定時の文言を返す
    '----------------------------------------------------------------------
    Private Function GetItemData(ByVal objPfsInfo As DataObjectV511s.Device.AdminSetting.Network.Parameter.CPfsInfo, _
                                 ByVal intItemNo As Integer) As String
        ' Maps a column's ItemNo to the text shown for one entry. It returns an empty string for
        ' any ItemNo it does not know, and for any CapsuleMode other than the three it recognizes.
        With objPfsInfo

            Select Case intItemNo
                Case SUBITEM_NUMBER
                    Return .Index
                Case SUBITEM_PERFECT
                    ' The Boolean flag is shown as the localized Use or Do-not-use text from the
                    ' parameter info, not as True or False.
                    If .IsPerfectForwardSecrecy Then
                        Return myParameterInfo.DoUseMessage
                    Else
                        Return myParameterInfo.DoNotUseMessage
                    End If
                Case SUBITEM_ADDRESS
                    Return .Address
                Case SUBITEM_PRE_SHAREDKEY
                    Return .PreSharedKey
                Case SUBITEM_CAPSULE
                    ' The match is on the exact stored strings, so "Tunnel" shows the localized
                    ' tunnel text while any other value, including a different case, shows blank.
                    Select Case .CapsuleMode
                        Case "Off"
                            Return myCapsuleMode_Off
                        Case "Tunnel"
                            Return myCapsuleMode_Tunnel
                        Case "TransPort"
                            Return myCapsuleMode_TransPort
                        Case Else
                            Return ""
                    End Select


                Case Else
                    Return ""
            End Select
        End With
    End Function

    '----------------------------------------------------------------------
    '   Pfs設定を一覧に表示できるか判断するFunctionプロシージャ
    '   常にTrueを返す
    '----------------------------------------------------------------------
    Private Function IsView(ByVal objPfsInfo As DataObjectV511s.Device.AdminSetting.Network.Parameter.CPfsInfo) As Boolean
        ' Always True, so every entry is shown and row Tags line up with list positions.
        Return True
    End Function


    '----------------------------------------------------------------------
    '   (7) 一覧表を更新するSubプロシージャを作成
    '----------------------------------------------------------------------
    '   一覧表の表示内容がソートされている可能性があるので行を追加せず更新する
    '   行ごとに項目の内容を更新する
    '----------------------------------------------------------------------
    Private Sub UpDateListView()
        ' Rewrites the text of rows that already exist, leaving row order, selection and sort
        ' position as they are. It adds no rows and removes none, so it assumes the row count
        ' still matches the list.
        Dim objListViewItem As ListViewItem
        With lstSetting
            For Each objListViewItem In .Items
                Call DispListViewItem(objListViewItem)
            Next objListViewItem
        End With
    End Sub

    '----------------------------------------------------------------------
    '   (7) 一覧表に行ごとに内容を表示するSubプロシージャを作成
    '----------------------------------------------------------------------
    Private Sub DispListViewItem(ByVal objListViewItem As ListViewItem)
        ' Refreshes one row from the entry its Tag points to. The edit handler calls it so that
        ' only the edited row changes and the rest of the view keeps its state.
        Dim lngLoopCounter As Integer
        Dim intIndex As Integer
        Dim intSubItemIndex As Integer
        Dim objPfsInfo As DataObjectV511s.Device.AdminSetting.Network.Parameter.CPfsInfo


        '   行に対応するPfs情報をコレクションから取得
        objPfsInfo = Me.GetObject(Me.GetObjectIndex(objListViewItem))

        '   ListViewItemに記憶させるIndexの取得
        intIndex = CInt(objListViewItem.Tag)

        '   １アドレス分の内容を表示
        With objListViewItem
            ' Cells are rewritten by position, so the row must already hold one subitem per
            ' column, as DispListView creates them.
            With .SubItems
                '   行番号表示項目
                intSubItemIndex = 0
                ' Subitem 0 is the item's own text, so writing it here also updates the row's main
                ' label.
                .Item(intSubItemIndex).Text = GetItemData(objPfsInfo, myListColumnCollection(SUBITEM_NUMBER).ItemNo)
                '   残りの表示項目
                For lngLoopCounter = SUBITEM_PERFECT To myListColumnCollection.Count - 1
                    intSubItemIndex += 1
                    ' The running subitem index and the column loop stay in step, which writes
                    ' column k's value into subitem k.
                    .Item(intSubItemIndex).Text = _
                                                       GetItemData(objPfsInfo, _
                                                                                   myListColumnCollection(lngLoopCounter).ItemNo)

                Next lngLoopCounter
            End With
        End With
    End Sub


    '----------------------------------------------------------------------
    '   (7) コレクションインデックスの取得
    '----------------------------------------------------------------------
    Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) As Integer
        '   行に対応するコレクションインデックスをリストビューのタグから取得
        Return CInt(intListViewItem.Tag)
    End Function

    '----------------------------------------------------------------------
    '   (7) コレクション取得
    '----------------------------------------------------------------------
    Friend Default Property GetObject(ByVal intObjectIndex As Integer) As DataObjectV511s.Device.AdminSetting.Network.Parameter.CPfsInfo
        Get
            '   コレクションインデックスに対応するPfs情報を返す
            Return myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList(intObjectIndex)
        End Get
        Set(ByVal Value As DataObjectV511s.Device.AdminSetting.Network.Parameter.CPfsInfo)
            '   コレクションインデックスに対応するPfs情報にセットする
            myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList(intObjectIndex) = Value
        End Set
    End Property

    '----------------------------------------------------------------------
    '   (9) 画面の設定内容をXmlで書きだすSubプロシージャを作成
    '----------------------------------------------------------------------
    '   各項目ごとにSubプロシージャでXmlへの書き出し処理を行う
    '       プロシージャの場所　：SDKフォルダXmlDataHandlingフォルダ
    '                           ：DataObjects.Networkフォルダ
    '                           ：DataObjectV231(D41).AdminSetting.Networkフォルダ
    '                           ：DataObjectV250.AdminSetting.Networkフォルダに順に追加
    '                           ：DataObjectV22x.AdminSetting.Networkフォルダ
    '       名前　　　　　　　　：CTcpipというクラスを作成
    '----------------------------------------------------------------------
    '   (7) 画面の設定内容をXmlで書きだすSubプロシージャを作成
    '----------------------------------------------------------------------
    Public Sub GetData(ByRef _TcpipGeneral As DataObjectV511s.Device.AdminSetting.Network.CTcpipGeneral)
        ' Writes back only the PFS list of the target object, by reference. The rest of the target
        ' is left as the caller supplied it.
        With _TcpipGeneral
            ' When enabled, the edited live list is returned. When disabled, the list from the
            ' snapshot taken in SetData is returned, which drops any edits.
            If Me.Enabled Then  '   ユーザー設定可
                '   利用可の場合、画面の表示内容を設定
                .Ipsec.CorrespondencePartAddress.PfsInfoList = Me.myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList
            Else
                .Ipsec.CorrespondencePartAddress.PfsInfoList = Me.myOriginalTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList
            End If
        End With
    End Sub

    '----------------------------------------------------------------------
    '   (9) Xmlの取得を行うプロシージャを作成
    '       (10) 画面の設定内容をExcelに書きだすSubプロシージャを作成
    '----------------------------------------------------------------------
    '   無ければ、設定されていない旨の文言を返す
    '   (9) 画面の設定内容をXmlで書きだすSubプロシージャを作成
    '----------------------------------------------------------------------
    Public Function GetText() As String
        ' Returns an empty string when the control is enabled or the display flag allows showing
        ' values. Otherwise it returns the no-setting message, so a disabled control is reported
        ' as not set.
        Dim blnDoDispValue As Boolean
        '
        blnDoDispValue = Common.CConst.GetDoDispValueOnSpread(Me.myDispSpread)
        '
        If Me.Enabled Or blnDoDispValue Then  '   ユーザー設定可または表示供 
            Return ""
        Else
            Return Me.myParameterInfo.GetNoSettingMessage
        End If
    End Function

    '----------------------------------------------------------------------
    '   (9) Xmlの取得を行うFunctionプロシージャを作成
    '----------------------------------------------------------------------
    Public Function CreateValueList(ByVal _TcpipGeneral As DataObjectV511s.Device.AdminSetting.Network.CTcpipGeneral) As String
        ' The output is the count, then five fields per entry, with a comma after every field.
        Dim strValuesList As String = ""
        Dim strData As String = ""
        Dim objPfsInfo As DataObjectV511s.Device.AdminSetting.Network.Parameter.CPfsInfo
        Dim intData As Integer

        With _TcpipGeneral
            '   件数の追加
            If .Ipsec.CorrespondencePartAddress.PfsInfoList Is Nothing Then
                ' A Nothing list gives "0", and since strData stays empty the final result is
                ' "0,".
                strValuesList = "0"
            Else
                ' Example: one entry with IsEntry True, PFS False, address A, key K and mode
                ' Tunnel gives "1" here and "1,True,False,A,K,Tunnel," as the result.
                intData = .Ipsec.CorrespondencePartAddress.PfsInfoList.Count
                strValuesList += (intData.ToString)
                With .Ipsec.CorrespondencePartAddress
                    '　Xmlの可読性のための改行は消去
                    For Each objPfsInfo In .PfsInfoList
                        With objPfsInfo
                            ' Booleans are written with ToString, so they appear as True or False,
                            ' not as the localized Use texts shown in the grid.
                            strData &= .IsEntry.ToString & ","
                            strData &= (.IsPerfectForwardSecrecy.ToString) & ","
                            strData &= .Address & ","
                            strData &= .PreSharedKey & ","
                            ' CapsuleMode is written as the raw stored value, not the display text
                            ' from GetItemData.
                            strData &= .CapsuleMode & ","
                        End With
                    Next objPfsInfo
                End With
            End If
        End With
        ' The comma joins the count to the first field; with no entries, the comma stays at the
        ' end.
        Return strValuesList & "," & strData
    End Function



    '----------------------------------------------------------------------
    '   Xmlへの書き出しを実行するFunctionプロシージャ
    '----------------------------------------------------------------------
    Public Function GetValue() As String
        ' Mirrors GetData: the enabled state decides whether the live edits or the SetData
        ' snapshot is serialized.
        If Me.Enabled Then
            '   Objectと表示内容が一致している が必要
            Return CreateValueList(Me.myTcpipGeneral)
        Else
            Return CreateValueList(myOriginalTcpipGeneral)
        End If
    End Function


    ''' <summary>
    ''' 初期化処理。SetData より前に呼ぶ（DispListView が列と myParameterInfo を読むため）。
    ''' </summary>
    Public Sub InitControl(ByRef objToolTip As ToolTip, ByVal objParameterInfo As CParameterInfo, _
                           Optional ByVal enmDispSpread As Common.CConst.DoDispValueOnSpread = Common.CConst.DoDispValueOnSpread.Yes)
        ' The parameter info is stored first, because the message box, the dialogs and GetItemData
        ' all read it.
        myParameterInfo = objParameterInfo
        myDispSpread = enmDispSpread

        ' Columns must exist before InitListView, since ResetListColumns adds them to the list
        ' view from this collection.
        Call CreateListColumns()
        Call InitListView()

        ' Only the delete handler's confirmation uses this message box.
        myMessageBox = New Library.CMessageBox(objParameterInfo.MessageBoxTitle)

        'リソース取得
        myDispCounterResource = CResource.GetResource("Disp_Counter", "", "")
        ' The capsule-mode texts must be loaded before the first DispListView, or the capsule
        ' column would show empty values.
        myCapsuleMode_Off = CResource.GetResource("Pfs_CapsuleMode_Off", "", "")
        myCapsuleMode_Tunnel = CResource.GetResource("Pfs_CapsuleMode_Tunnel", "", "")
        myCapsuleMode_TransPort = CResource.GetResource("Pfs_CapsuleMode_TransPort", "", "")

        ' Context-menu captions are looked up under the key prefix from GetNameSpace joined to
        ' each control's name.
        ctmAppend_AcsD.Text = CResource.GetResource(GetNameSpace() & "ctmAppend_AcsD", "", "")
        ctmEdit_AcsD.Text = CResource.GetResource(GetNameSpace() & "ctmEdit_AcsD", "", "")
        ctmRemove.Text = CResource.GetResource(GetNameSpace() & "ctmRemove", "", "")
    End Sub

    '----------------------------------------------------------------------
    '   名前空間定義
    '----------------------------------------------------------------------
    Private Function GetNameSpace() As String
        ' Fixed prefix for resource keys, used only to build the context-menu caption keys in
        ' InitControl.
        Return "DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpMailReseiveSmtpSetting.pnlDetail.grpSetting.ctlIpsecPfs."
    End Function

    '----------------------------------------------------------------------
    '   [Subプロシージャ]リストビューのスタイル設定
    '   　複数選択・詳細表示・全体選択、行選択可能と設定
    '       リストビュー内容のクリア
    '----------------------------------------------------------------------
    Private Sub InitListView()
        ' Styles the list and attaches EditContextMenu as its context menu. Columns are then
        ' rebuilt from scratch.
        CFormUtility.SetListViewStyle(lstSetting, EditContextMenu, Nothing, True)
        Call ResetListColumns()
    End Sub
    '----------------------------------------------------------------------
    '   [Subプロシージャ]データ表示時のリストビュー列を再表示
    '----------------------------------------------------------------------
    Private Sub ResetListColumns()
        Dim objColumn As CListColumn

        '   リストビュー内容のクリア
        With lstSetting
            ' ListView.Clear removes both the items and the columns, so columns are never doubled
            ' if this runs again.
            .Clear()
            '   項目数分ループして列を追加する
            For Each objColumn In myListColumnCollection
                ' Adds columns in collection order; GetItemData and the subitem loops depend on
                ' this order.
                objColumn.AddColumn(.Columns)
            Next objColumn
        End With
    End Sub


    '----------------------------------------------------------------------
    '   一覧表列コレクション生成Functionプロシージャを作成
    '----------------------------------------------------------------------
    '   行に対応する数の列を作成し、コレクションに追加する
    '   番号、利用選択Pfs、アドレス
    '----------------------------------------------------------------------
    Private Sub CreateListColumns()
        ' Each call makes a fresh collection. Columns are listed in the same order as their
        ' SUBITEM constants, so each column's position equals its ItemNo: number 30 pixels wide,
        ' the others 120.
        myListColumnCollection = New CListView.CListColumnCollection

        '   番号
        myListColumnCollection.Add(New CListView.CListColumn( _
                                                SUBITEM_NUMBER, _
                                                Library.CResource.GetResource("ColumnName_Number", "", ""), _
                                                30, _
                                                HorizontalAlignment.Left, True))

        '   Perfect Forward Secrecy
        myListColumnCollection.Add(New CListView.CListColumn( _
                                                SUBITEM_PERFECT, _
                                                Library.CResource.GetResource("ColumnName_PerfectForwardSecrecy", "", ""), _
                                                120, _
                                                HorizontalAlignment.Left, True))
        '   アドレス
        myListColumnCollection.Add(New CListView.CListColumn( _
                                                SUBITEM_ADDRESS, _
                                                Library.CResource.GetResource("ColumnName_Address", "", ""), _
                                                120, _
                                                HorizontalAlignment.Left, True))
        '   Pre-sharaed Key
        myListColumnCollection.Add(New CListView.CListColumn( _
                                                SUBITEM_PRE_SHAREDKEY, _
                                                Library.CResource.GetResource("ColumnName_PreSharedKey", "", ""), _
                                                120, _
                                                HorizontalAlignment.Left, True))

        '   Capsule Mode
        myListColumnCollection.Add(New CListView.CListColumn( _
                                               SUBITEM_CAPSULE, _
                                               Library.CResource.GetResource("ColumnName_CapsuleMode", "", ""), _
                                               120, _
                                               HorizontalAlignment.Left, True))

    End Sub

    '----------------------------------------------------------------------
    '   (8) 画面コントロールの状態を更新するEventプロシージャを作成
    '           内容が変更されたことをイベントにて通知
    '----------------------------------------------------------------------

    '----------------------------------------------------------------------
    '   (8) [Eventプロシージャ]削除ボタン押下時の動作
    '----------------------------------------------------------------------
    Private Sub btnDelete_Acs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete_Acs.Click
        ' After a Yes confirmation, removes every selected entry from the live list, renumbers the
        ' remaining entries, rebuilds the view and raises DataChanged. Nothing changes if the user
        ' answers No.
        Dim intLoopCounter As Integer
        Dim objPfsInfo As DataObjectV511s.Device.AdminSetting.Network.Parameter.CPfsInfo

        ' The message key is a resource name passed to CMessageBox; only a Yes answer goes on to
        ' delete.
        If myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem") = Windows.Forms.DialogResult.Yes Then
            '----------------------------------------------------------------------
            '   選択している項目を削除
            '      Index値は、連番となるように直している。
            '----------------------------------------------------------------------
            '   削除処理
            For intLoopCounter = lstSetting.SelectedItems.Count - 1 To 0 Step -1
                '   対応する行を削除
                myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList.RemoveAt(Me.GetObjectIndex(lstSetting.SelectedItems(intLoopCounter)))
            Next intLoopCounter


            '----------------------------------------------------------------------
            '   コレクション/インデックス番号は1から振りなおし
            '----------------------------------------------------------------------
            intLoopCounter = 1
            ' Runs from the last selected row back to the first. While rows are in list order,
            ' removing the highest Tag first leaves the lower Tags still pointing at their
            ' entries.
            For Each objPfsInfo In myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList
                With objPfsInfo
                    ' Indexes are renumbered 1 to n in list order. For example, deleting entry 2
                    ' of four leaves entries numbered 1, 2 and 3, which also keeps the add
                    ' handler's Count + 1 numbering free of clashes.
                    .Index = (intLoopCounter.ToString)
                    intLoopCounter += 1
                End With
            Next objPfsInfo

            '   DispListの描画
            DispListView()

            '   List内容（Objectの設定内容）が変わったことをEventを発行して通知
            RaiseEvent DataChanged(Me, e)
        End If
    End Sub

    ''' <summary>
    ''' 追加ボタン押下処理。ダイアログで入力した新しいエントリーを、OKのときリストの末尾に追加する
    ''' </summary>
    Private Sub btnAdd_AcsD_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd_AcsD.Click
        ' Opens the settings dialog with a new entry and appends it when the user confirms. The
        ' form is disposed in Finally whether the dialog returns OK or raises an error.
        Dim objForm As New GUI.MdiChild.AdminSetting.Network.Ipsec.FPfsSetting(myParameterInfo)
        With objForm
            Try
                .EditIpsecPfsInfo = New DataObjectV511s.Device.AdminSetting.Network.Parameter.CPfsInfo()
                ' The new entry is numbered one past the current count; with three entries it gets
                ' "4". This matches the 1-to-n numbering the delete handler keeps.
                .EditIpsecPfsInfo.Index = (myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList.Count + 1).ToString
                ' The dialog gets the result of Copy of the list along with the IPsec on/off
                ' state, not the live list itself.
                .EditPfsInfoList = myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList.Copy()
                .IPsecOn = myTcpipGeneral.Ipsec.IsEnable()
                ' Only OK changes the data. Cancel leaves the list, the view and DataChanged
                ' untouched.
                If .ShowDialog = Windows.Forms.DialogResult.OK Then
                    ' The entry is appended at the end, so the full redraw that follows gives it a
                    ' Tag of the last position.
                    myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList.Add(.EditIpsecPfsInfo)
                    Call DispListView()
                    RaiseEvent DataChanged(Me, e)
                End If
            Finally
                ' Disposed in Finally so that the dialog's resources are released even if an
                ' exception occurs.
                .Dispose()
            End Try
        End With
    End Sub

    ''' <summary>
    ''' Edits a copy of the selected entry in the dialog and, on OK, puts the result back at the
    ''' same list position. It needs exactly one selected row, which SetButtonsEnabled enforces by
    ''' enabling Edit only then.
    ''' </summary>
    Private Sub btnEdit_AcsD_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEdit_AcsD.Click
        Dim objForm As GUI.MdiChild.AdminSetting.Network.Ipsec.FPfsSetting
        Dim lngAddressIndex As Integer

        Dim lngLsitViewSelectedIndex As Integer

        ' The row's display position is kept so that the same row can be redrawn after the dialog
        ' closes.
        lngLsitViewSelectedIndex = lstSetting.SelectedIndices(0)
        ' The Tag, not the display position, gives the list index, so the right entry is found
        ' even after the view's order changes.
        lngAddressIndex = Me.GetObjectIndex(lstSetting.Items(lngLsitViewSelectedIndex))
        '
        objForm = New GUI.MdiChild.AdminSetting.Network.Ipsec.FPfsSetting(myParameterInfo)
        With objForm
            Try
                ' The dialog edits a copy, so a Cancel leaves the stored entry exactly as it was.
                .EditIpsecPfsInfo = Me.GetObject(lngAddressIndex).Copy() '   選択メニューの内容をコピーしてセット
                .EditPfsInfoList = myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList.Copy() '   選択メニューの内容をコピーしてセット
                .IPsecOn = myTcpipGeneral.Ipsec.IsEnable()
                If .ShowDialog = Windows.Forms.DialogResult.OK Then
                    '   OKボタン押下時
                    Me.GetObject(lngAddressIndex) = .EditIpsecPfsInfo
                    ' Only this row is redrawn, so the selection and the order of the other rows
                    ' stay as they were.
                    Call DispListViewItem(lstSetting.Items(lngLsitViewSelectedIndex))
                    ' Focus returns to the list so that keyboard selection can go on after the
                    ' dialog.
                    lstSetting.Focus()
                    '   List内容（Objectの設定内容）が変わったことをEventを発行して通知
                    RaiseEvent DataChanged(Me, e)
                End If
            Finally
                ' Disposed in Finally on every path; the local reference is then dropped.
                .Dispose()
                objForm = Nothing
            End Try
        End With
    End Sub
    ''' <summary>
    ''' Context-menu items call PerformClick on their buttons, so each action lives only in the
    ''' button handler. PerformClick raises Click only when the button can be selected, so a
    ''' disabled button makes its menu item inert too.
    ''' </summary>
    Private Sub ctmAppend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmAppend_AcsD.Click
        btnAdd_AcsD.PerformClick()
    End Sub
    Private Sub ctmEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmEdit_AcsD.Click
        btnEdit_AcsD.PerformClick()
    End Sub
    Private Sub ctmRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmRemove.Click
        btnDelete_Acs.PerformClick()
    End Sub

    ''' <summary>
    ''' Double-clicking a row edits it. The call has no effect while Edit is disabled, for example
    ''' when several rows are selected.
    ''' </summary>
    Private Sub lstSetting_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSetting.DoubleClick
        ' Button states are refreshed after the edit path finishes.
        btnEdit_AcsD.PerformClick()
        SetButtonsEnabled()
    End Sub
    '----------------------------------------------------------------------
    '   Keyを離したら編集・削除ボタンのEnable状態をセットする
    '----------------------------------------------------------------------
    Private Sub lstSetting_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstSetting.KeyUp
        ' Keyboard selection changes do not go through DispListView, so button states are
        ' refreshed here.
        SetButtonsEnabled()
    End Sub
    '----------------------------------------------------------------------
    '   マウスボタンを離したら編集・削除ボタンのEnable状態をセットする
    '----------------------------------------------------------------------
    Private Sub lstSetting_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstSetting.MouseUp
        ' The same refresh for selection changes made with the mouse.
        SetButtonsEnabled()

    End Sub
End Class
End Namespace
