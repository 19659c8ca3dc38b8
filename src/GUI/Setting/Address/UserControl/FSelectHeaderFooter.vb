' Shows a dialog that lets the user pick one row from a copy of a caller's ListView and reports
' the chosen row's ID back through SelectedID. The constructor copies the caller's column layout
' and fills the title texts, and the Load event then copies the rows and preselects the row whose
' ID matches SelectedID. SelectedID must therefore be set between construction and showing the
' form for a preselection to happen. OK (or a double-click) writes the selected row's ID into
' SelectedID and closes with DialogResult.OK, while Cancel and Alt+F4 close with DialogResult.No.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.DataObjectV511s

Namespace GUI.Setting.Address.UserControl
Public Class FSelectHeaderFooter

#Region "定数定義"
    ''' <summary>
    ''' Column index whose text is replaced by a marker on the preselected row, so the caller's list
    ''' needs at least two columns for these indexes to exist.
    ''' </summary>
    Private Const ITEM_SELECTED As Integer = 0     '選択　　　
    ''' <summary>
    ''' Column index compared against SelectedID when preselecting and read back on OK.
    ''' </summary>
    Private Const ITEM_ID As Integer = 1           'ID　　　　
#End Region

#Region "プロパティ定義"
    Private myParameterInfo As CParameterInfo                               '引継ぎパラメタ管理情報
    Private myDeviceInfo As CDevice                                         'デバイス情報

    ''' <summary>
    ''' The caller's list is only read here: its columns in myInit and its rows in DispListView and
    ''' the Load event.
    ''' </summary>
    Private myListView As ListView
    Private myMessageBox As CMessageBox
    ''' <summary>
    ''' Serves as both input and output: it is read by FoundSelectRow to preselect and overwritten
    ''' by btnOK_Click on confirmation.
    ''' </summary>
    Private mySelectedID As String
    Private mySelectedName As String
    Private myTitle As String
#End Region

#Region "初期化処理"
    ''' <summary>
    ''' 引数付きコンストラクタ
    ''' </summary>
    ''' <param name="_Parent">呼び出し親フォーム</param>
    ''' <param name="_ParameterInfo">引継ぎパラメタデータ</param>
    ''' <param name="_DeviceInfo">デバイス情報</param>
    ''' <param name="_ListView">呼び出し親リストViewコントロール</param>
    ''' <param name="_TitleResource">タイトルリソースキー</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal _Parent As Form, ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As CDevice, _
                   ByVal _ListView As ListView, ByVal _TitleResource As String)
        InitializeComponent()

        '初期処理
        myInit(_Parent, _ParameterInfo, _DeviceInfo, _ListView, _TitleResource)
    End Sub

    ''' <summary>
    ''' 初期処理
    ''' </summary>
    ''' <param name="_Parent">呼び出し親フォーム</param>
    ''' <param name="_ParameterInfo">引継ぎパラメタデータ</param>
    ''' <param name="_DeviceInfo">デバイス情報</param>
    ''' <param name="_ListView">呼び出し親リストViewコントロール</param>
    ''' <param name="_TitleResource">タイトルリソースキー</param>
    ''' <remarks></remarks>
    Private Sub myInit(ByVal _Parent As Form, ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As CDevice, _
                       ByVal _ListView As ListView, ByVal _TitleResource As String)
        Dim i As Integer

        '引数を保存
        myParameterInfo = _ParameterInfo
        myDeviceInfo = _DeviceInfo

        '子クラスを生成
        myMessageBox = New CMessageBox(myParameterInfo.MessageBoxTitle)

        'ヘルプファイル設定
        Me.HelpProvider1.SetHelpKeyword(Me, "/data/ABU2_paperSetting.html#HeaderFooter")

        'フォーム初期化
        CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_480_360, Me.btnOK, Me.btnCancel, Nothing, Me.ToolTip1, Me.HelpProvider1, myParameterInfo.HelpFolderPath, True, False, True)
        ' Pins the minimum and current size to 480x360 and sets the button positions, 114 pixels
        ' apart, after the shared form styling has run.
        Me.MinimumSize = New Size(480, 360)
        Me.Size = New Size(480, 360)
        Me.btnCancel.Left = 354
        Me.btnOK.Left = 240
        ' Positioning relative to the parent comes once the final size is in place.
        CFormUtility.SetFormPosition(_Parent, Me)

        '値を保存
        myListView = _ListView

        'リスト初期化
        With Me.lstRecord
            .View = View.Details        '表示スタイルDetail
            .MultiSelect = False        '複数選択：不可
            .GridLines = True           '罫線：あり
            .CheckBoxes = False         'チェックボックス：なし
            .HideSelection = False      'カーソル非表示時選択行表示：あり
            .HeaderStyle = ColumnHeaderStyle.Nonclickable   'ヘッダスタイル：Click不可
            .FullRowSelect = True       '全項目選択：True
            .HoverSelection = False     'マウスカーソル：選択

            'カラムを設定
            For i = 0 To myListView.Columns.Count - 1
                ' Copies each caller column's header text, width and alignment, so the columns
                ' exist before DispListView adds rows and the layout matches the caller's.
                .Columns.Add(myListView.Columns(i).Text, myListView.Columns(i).Width, myListView.Columns(i).TextAlign)
            Next i
        End With

        'タイトル初期化
        myTitle = CResource.GetResource(_TitleResource, "", "")
        ' The designer texts are format strings, so a text such as "Select {0}" gets the resource
        ' title in place of {0}.
        Me.Text = String.Format(Me.Text, myTitle)
        Me.lblMessage.Text = String.Format(Me.lblMessage.Text, myTitle)
        Me.lblData.Text = String.Format(Me.lblData.Text, myTitle)
    End Sub

#End Region

#Region "画面制御"
    ''' <summary>
    ''' Loadイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FSelectHeaderFooter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'リストの一覧を表示
        DispListView()

        'フォーカス行を探す
        FoundSelectRow()

        'データの件数を表示
        lblCount.Text = CStr(myListView.Items.Count)
    End Sub


    ''' <summary>
    ''' The caller sets this before showing the dialog to preselect a row and reads it after an OK
    ''' result; on any other result it keeps the value it was given.
    ''' </summary>
    Public Property SelectedID() As String
        Get
            Return mySelectedID
        End Get
        Set(ByVal value As String)
            mySelectedID = value
        End Set
    End Property

#End Region

#Region "Helpクリックイベント"
    ''' <summary>
    ''' ヘルプをクリックされた場合
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
        ' ヘルプ起動
        CFormUtility.DoShowHelp(Me, HelpProvider1)
    End Sub
#End Region

#Region "一覧表示"
    ''' <summary>
    ''' 一覧表示を行います。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DispListView()
        Dim i As Integer
        Dim ii As Integer
        Dim lstViewItem As ListViewItem

        'リストの一覧を表示
        Me.lstRecord.Items.Clear()
        ' Clearing first keeps a repeated call from duplicating rows.
        With Me.myListView
            If .Items.Count > 0 Then
                For i = 0 To .Items.Count - 1
                    ' SubItem 0 is the item's own text, so it becomes the new row's text and the
                    ' loop below starts at column 1.
                    lstViewItem = Me.lstRecord.Items.Add(.Items(i).SubItems(0).Text)
                    ' The loop is bounded by the column count, so each source row needs at least
                    ' as many subitems as the list has columns.
                    For ii = 1 To myListView.Columns.Count - 1
                        lstViewItem.SubItems.Add(.Items(i).SubItems(ii).Text)
                    Next
                Next

            End If
        End With
    End Sub

#End Region

#Region "選択行を特定"
    ''' <summary>
    ''' 行を特定して、選択状態にする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub FoundSelectRow()
        Dim i As Integer
        Dim objListView As ListViewItem

        ' Every row whose ID column equals mySelectedID is matched, and with MultiSelect off, a
        ' later match takes over the selection from an earlier one; when nothing matches, no row
        ' is selected and OK reports an error until the user picks one.
        With Me.lstRecord
            '全選択を解除
            .SelectedItems.Clear()

            'データが存在していれば以下を行う
            If .Items.Count > 0 Then
                'データ分ループする
                For i = 0 To .Items.Count - 1
                    'データアイテムを取り出す
                    objListView = .Items(i)

                    '指定したＩＤだった場合
                    If (objListView.SubItems(ITEM_ID).Text = mySelectedID) Then
                        ' Only the matched row's display text changes here; the caller's list is
                        ' untouched because these rows are copies.
                        objListView.SubItems(ITEM_SELECTED).Text = CResource.GetResource("EditMode_Select", "", "")
                        objListView.Selected = True
                        objListView.Focused = True
                    End If
                    'データアイテムを開放
                    objListView = Nothing
                Next
            End If
        End With

        'リストビューにフォーカスを与える
        lstRecord.Focus()
    End Sub

#End Region

#Region "キャンセルボタンクリック"
    ''' <summary>
    ''' キャンセルボタンをクリックされた場合
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        ' Assigning DialogResult closes a modal dialog; the value is No rather than Cancel, so
        ' callers should test for OK.
        Me.DialogResult = DialogResult.No
    End Sub

#End Region

#Region "確定ボタンクリック"
    ''' <summary>
    ''' 確定ボタン押下処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
        With Me.lstRecord
            ' Without a selection the error is shown and DialogResult stays unset, so the dialog
            ' remains open.
            If .SelectedIndices.Count < 1 Then
                Call Me.myMessageBox.ShowErrorMsg("Error_NoSelectItem", "")
                Return
            End If
            ' MultiSelect is off, so index 0 is the only selected row.
            With .SelectedItems(0)
                Me.mySelectedID = .SubItems(ITEM_ID).Text
            End With
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End With
    End Sub

#End Region

#Region "一覧ダブルクリック"
    ''' <summary>
    ''' 項目をダブルクリックされた場合の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lstRecord_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstRecord.DoubleClick
        ' Routes through the OK handler, so a double-click gets the same no-selection check and
        ' result.
        Me.btnOK.PerformClick()
    End Sub

#End Region

#Region "キー押下"
    ''' <summary>
    ''' キーを押下された場合
    ''' </summary>
    ''' <param name="sender">評価イベント</param>
    ''' <param name="e">評価イベント</param>
    ''' <remarks></remarks>
    Private Sub FSelectHeaderFooter_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        'キャンセルボタン処理実行（閉じる）
        If (e.Alt = True) AndAlso (e.KeyCode = Keys.F4) Then
            ' Alt+F4 is sent through the Cancel button so the dialog closes with the same No
            ' result as Cancel.
            btnCancel.PerformClick()
        End If
    End Sub
#End Region

End Class
End Namespace
