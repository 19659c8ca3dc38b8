' Lists the IPsec security-association entries of a TCP/IP settings object in a ListView and lets
' the user add, edit and delete them, up to eight, through a settings dialog. InitControl must run
' first: it builds the column definitions, the list columns and every display string that
' GetItemData returns. SetData then keeps the working settings object plus a Copy() snapshot and
' fills the list through DispListView, which tags each row with its position in IpsecSaInfoList so
' the handlers can map rows back to entries. Add, edit and delete change the working list, redraw
' and raise DataChanged. GetData, GetValue and GetText report the working state or the snapshot,
' depending on whether the control is enabled.
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.MainControl.CListView
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst

Namespace GUI.MdiChild.AdminSetting.UserControl
''' <summary>
''' User control holding the working and the loaded settings; every mapping from a row to an entry
''' goes through the row Tag set in DispListView.
''' </summary>
Public Class UCtlAdminListIpSecSa


#Region " 変数定義 "
    ''' <summary>
    ''' Item numbers chosen by the columns; GetItemData switches on them, and DispListView also uses
    ''' SUBITEM_NUMBER as a position in the column collection, which works only because
    ''' CreateListColumns adds the number column first.
    ''' </summary>
    Private Const SUBITEM_NUMBER As Integer = 0
    Private Const SUBITEM_SECURITY As Integer = 1
    Private Const SUBITEM_ENCRYPTION As Integer = 2
    Private Const SUBITEM_AUTHENTICATION As Integer = 3
    Private Const SUBITEM_AH_AUTH As Integer = 4

    ''' <summary>パラメータ情報</summary>
    Private myParameterInfo As CParameterInfo
    ''' <summary>編集データ数</summary>
    Private myDataCount As Integer
    ''' <summary>表示データをスプレッドに保存するか</summary>
    Private myDispSpread As DoDispValueOnSpread
    ''' <summary>TCP/IP設定一般</summary>
    Private myTcpipGeneral As CTcpipGeneral
    ''' <summary>TCP/IP設定一般 (ロードした時の値)</summary>
    Private myOriginalTcpipGeneral As CTcpipGeneral
    ''' <summary>リストカラム定義</summary>
    Private myListColumnCollection As CListColumnCollection
    ''' <summary>
    ''' Confirmation dialog helper, created in InitControl with the parameter info's title and used
    ''' by the delete handler.
    ''' </summary>
    Private myMessageBox As Library.CMessageBox
    ''' <summary>{0}個（MAX:{1}個）</summary>
    Private myDispCounterResource As String

    ' 2008.10.20 追加
    ' 変数名        ：mySecurityProtocol_XXX
    ' 処理概要(目的)：カラムのセキュリティープロトコルに表示する文字列のリソース
    ' 備考          ：NCTC20080526-00001_Ipsecの選択肢の名称を変更

    ''' <summary>{Off}</summary>
    Private mySecurityProtocol_Off As String
    ''' <summary>{Ah}</summary>
    Private mySecurityProtocol_Ah As String
    ''' <summary>{Esp}</summary>
    Private mySecurityProtocol_Esp As String
    ''' <summary>{Esp + Ah}</summary>
    Private mySecurityProtocol_EspAh As String

    ' 2008.10.20 追加
    ' 変数名        ：myEspEncryptionAlgorithm_XXX
    ' 処理概要（目的）：カラムのEspの暗号化アルゴリズムに表示する文字列のリソース
    ' 備考          ：IPsecのカラムの文字列を変更

    ''' <summary>{Off}</summary>
    Private myEspEncryptionAlgorithm_Off As String
    ''' <summary>{DES-CBC}</summary>
    Private myEspEncryptionAlgorithm_DesCbc As String
    ''' <summary>{3DES-CBC}</summary>
    Private myEspEncryptionAlgorithm_3DesCbc As String
    ''' <summary>{AES-CBC}</summary>
    Private myEspEncryptionAlgorithm_AesCbc As String
    ''' <summary>{AES-CTR}</summary>
    Private myEspEncryptionAlgorithm_AesCtr As String
    ''' <summary>{Null}</summary>
    Private myEspEncryptionAlgorithm_EspNull As String

    ' 2008.10.20 追加
    ' 変数名        ：Esp認証アルゴリズム_XXX
    ' 処理概要（目的）：カラムのEspの認証アルゴリズムに表示する文字列のリソース
    ' 備考          ：IPsecのカラムの文字列を変更

    ''' <summary>{Off}</summary>
    Private myEspAuthAlgorithm_Off As String
    ''' <summary>{MD5}</summary>
    Private myEspAuthAlgorithm_Md5 As String
    ''' <summary>{SHA-1}</summary>
    Private myEspAuthAlgorithm_Sha1 As String

    ' 2008.10.20 追加
    ' 変数名        ：Ah認証アルゴリズム
    ' 処理概要（目的）：カラムのAhの認証アルゴリズムに表示する文字列のリソース
    ' 備考          ：IPsecのカラムの文字列を変更

    ''' <summary>{Off}</summary>
    Private myAhAuthAlgorithm_Off As String
    ''' <summary>{MD5}</summary>
    Private myAhAuthAlgorithm_Md5 As String
    ''' <summary>{SHA-1}</summary>
    Private myAhAuthAlgorithm_Sha1 As String

#End Region

#Region " イベント定義 "
    ''' <summary>
    ''' Raised after a confirmed delete, an accepted add or an accepted edit, so the owner can react
    ''' to changed data.
    ''' </summary>
    Public Event DataChanged(ByVal sender As Object, ByVal e As EventArgs)
#End Region


    ''' <summary>
    ''' 詳細情報のゲストプロパティ
    ''' </summary>
#Region " HelpTextプロパティ "
    ''' <summary>
    ''' Pass-through to the detail label's text; the control keeps no other state for it.
    ''' </summary>
    Public Property HelpText() As String
        Get
            Return Me.lblDetail.Text
        End Get
        Set(ByVal value As String)
            Me.lblDetail.Text = value
        End Set
    End Property
#End Region

#Region " データ設定 "
    Public Sub SetData(ByVal _TcpipGeneral As CTcpipGeneral)
        ' The passed object becomes the working data that add, edit and delete change, while the
        ' Copy() snapshot is what GetData and GetValue return when the control is disabled.
        myTcpipGeneral = _TcpipGeneral
        myOriginalTcpipGeneral = _TcpipGeneral.Copy()
        ' Needs InitControl to have run, since the list fill reads the column collection and the
        ' display strings.
        DispListView()
    End Sub
#End Region

#Region " 一覧表示 "
    ''' <summary>
    ''' 一覧へのデータ表示
    ''' </summary>
    Public Sub DispListView()
        ' Counts only the rows added, so it becomes the Tag that GetObjectIndex reads back;
        ' because IsView returns True for every entry, it equals the entry's position in
        ' IpsecSaInfoList.
        Dim intListViewIndex As Integer = 0
        Dim objIpsecSaInfo As CIpsecSaInfo

        Me.Cursor = Windows.Forms.Cursors.WaitCursor
        With lstSetting
            .BeginUpdate()
            .Items.Clear()
            ' Removing the sorter keeps rows in list order, so row positions and Tags stay aligned
            ' for the edit handler, which redraws by the selected row index.
            .ListViewItemSorter = Nothing
            ' A Nothing list yields an empty view rather than an error; GetDataCount treats it as
            ' zero.
            If (Not myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList Is Nothing) Then
                For Each objIpsecSaInfo In myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList
                    If IsView(objIpsecSaInfo) Then
                        ' The first column's value becomes the item text and the remaining columns
                        ' become subitems in collection order, so each subitem index matches its
                        ' column position, which DispListViewItem relies on.
                        With .Items.Add(GetItemData(objIpsecSaInfo, myListColumnCollection(SUBITEM_NUMBER).ItemNo))
                            For i As Integer = 1 To myListColumnCollection.Count - 1
                                .SubItems.Add(GetItemData(objIpsecSaInfo, myListColumnCollection(i).ItemNo))
                            Next

                            .Tag = intListViewIndex
                        End With
                        intListViewIndex = intListViewIndex + 1
                    End If
                Next
            End If
            .EndUpdate()

            ' Items.Clear above drops any selection, so whenever rows exist the first one ends up
            ' selected; SetButtonsEnabled then sees one selection and enables edit and delete.
            If .Items.Count > 0 Then
                ' 2008.05.09
                ' 一覧に新規設定を追加すると、追加した設定の最終行が一覧の最上段に表示されず、最下段に表示されます。
                ' ※　この時点で一覧にItem(0)が追加されていることをここで保証
                If .SelectedItems.Count = 0 Then
                    .Items(0).Selected = True
                End If
            End If
        End With

        ' All three read state that the fill above has just set: the selection and row count for
        ' the buttons, then the entry count for the counter label.
        Call SetButtonsEnabled()
        Call GetDataCount()
        Call DispCounter()
        Me.Cursor = Windows.Forms.Cursors.Default
    End Sub

    ''' <summary>
    ''' 件数表示
    ''' </summary>
    Private Sub DispCounter()
        ' Fills the counter resource, whose {0} and {1} placeholders take the entry count and the
        ' fixed maximum of 8; for three entries the arguments are "3" and "8".
        lblCount.Text = String.Format(myDispCounterResource, Me.myDataCount.ToString(), (8).ToString())
    End Sub

    ''' <summary>
    ''' データ数の取得
    ''' </summary>
    Private Sub GetDataCount()
        ' Counts the whole list, not the shown rows; the two agree because IsView accepts every
        ' entry.
        If (myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList Is Nothing) Then
            Me.myDataCount = 0
        Else
            Me.myDataCount = myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList.Count
        End If
    End Sub

#End Region

#Region "追加・編集・削除ボタンの制御"
    ''' <summary>
    ''' 追加・編集・削除ボタンの制御
    ''' </summary>
    Public Sub SetButtonsEnabled()
        ' Add depends only on free room; edit needs exactly one selected row because the dialog
        ' works on one entry, while delete accepts any non-zero number of rows.
        Select Case lstSetting.SelectedItems.Count
            Case 0
                SetEnabledAddButton(Not IsFull())
                SetEnabledEditButton(False)
                SetEnabledDeleteButton(False)
            Case 1
                SetEnabledAddButton(Not IsFull())
                SetEnabledEditButton(True)
                SetEnabledDeleteButton(True)
            Case Else
                SetEnabledAddButton(Not IsFull())
                SetEnabledEditButton(False)
                SetEnabledDeleteButton(True)
        End Select
    End Sub

    ''' <summary>
    ''' 一覧が満杯かどうか
    ''' </summary>
    Private Function IsFull() As Boolean
        ' Fullness is judged by the number of rows against 8, the same maximum shown by
        ' DispCounter; with eight rows the add button and its menu item are disabled.
        If lstSetting.Items.Count < 8 Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' 追加ボタンの制御
    ''' </summary>
    Private Sub SetEnabledAddButton(ByVal blnEnable As Boolean)
        ' Each action has a button and a context menu item, switched together so both stay in
        ' step.
        btnAdd_AcsD.Enabled = blnEnable
        ctmAppend_AcsD.Enabled = blnEnable
    End Sub

    ''' <summary>
    ''' 編集ボタンの制御
    ''' </summary>
    Private Sub SetEnabledEditButton(ByVal blnEnable As Boolean)
        btnEdit_AcsD.Enabled = blnEnable
        ctmEdit_AcsD.Enabled = blnEnable
    End Sub

    ''' <summary>
    ''' 削除ボタンの制御
    ''' </summary>
    Private Sub SetEnabledDeleteButton(ByVal blnEnable As Boolean)
        btnDelete_Acs.Enabled = blnEnable
        ctmRemove.Enabled = blnEnable
    End Sub


#End Region

#Region "アイテムデータの取得"
    ''' <summary>
    ''' アイテムデータを取得する
    ''' </summary>
    Private Function GetItemData(ByVal objIpsecSaInfo As CIpsecSaInfo, ByVal intItemNo As Integer) As String
        ' Maps an entry to the text of one column: the number column shows the entry's Index as
        ' is, and the other columns translate stored codes into display strings loaded in
        ' InitControl.
        With objIpsecSaInfo
            Select Case intItemNo
                Case SUBITEM_NUMBER                                         '番号
                    Return .Index
                Case SUBITEM_SECURITY                                       'セキュリティープロトコル
                    ' Any code not listed, including an empty one, shows as an empty cell rather
                    ' than failing.
                    Select Case .SecurityProtocol
                        Case "Off"          ' 2008.10.20 変更
                            Return mySecurityProtocol_Off
                        Case "Ah"          ' 2008.10.20 変更 mySecurityProtocol_Sah → mySecurityProtocol_Ah
                            Return mySecurityProtocol_Ah
                        Case "Esp"
                            Return mySecurityProtocol_Esp
                        Case "Esp_Ah"     ' 2008.10.20 mySecurityProtocol_ESP_Ah → mySecurityProtocol_EspAh
                            Return mySecurityProtocol_EspAh
                        Case Else
                            Return ""
                    End Select
                Case SUBITEM_ENCRYPTION                                     '暗号化アルゴリズム
                    ' Same pattern for the ESP encryption code, e.g. "Aes_Cbc" shows
                    ' myEspEncryptionAlgorithm_AesCbc.
                    Select Case .EspEncryptionAlgorithm
                        Case "Off"             ' 2008.10.20 変更
                            Return myEspEncryptionAlgorithm_Off
                        Case "Des_Cbc"         ' 2008.10.20 変更 myEspEncryptionAlgorithm_DESCBC → myEspEncryptionAlgorithm_DesCbc
                            Return myEspEncryptionAlgorithm_DesCbc
                        Case "3Des_Cbc"   ' 2008.10.20 変更 myEspEncryptionAlgorithm_3DESCBC →  myEspEncryptionAlgorithm_3DesCbc
                            Return myEspEncryptionAlgorithm_3DesCbc
                        Case "Aes_Cbc"         ' 2008.10.20 変更 myEspEncryptionAlgorithm_AESCBC → myEspEncryptionAlgorithm_AesCbc
                            Return myEspEncryptionAlgorithm_AesCbc
                        Case "Aes_Ctr"         ' 2008.10.20 変更 myEspEncryptionAlgorithm_AESCTR → myEspEncryptionAlgorithm_AesCtr
                            Return myEspEncryptionAlgorithm_AesCtr
                        Case "Esp_Null"       ' 2008.10.20 変更 myEspEncryptionAlgorithm_ESPNull → myEspEncryptionAlgorithm_EspNull
                            Return myEspEncryptionAlgorithm_EspNull
                        Case Else
                            Return ""
                    End Select
                Case SUBITEM_AUTHENTICATION
                    ' ESP and AH authentication use the same three codes, but each column has its
                    ' own display strings.
                    Select Case .EspAuthAlgorithm
                        Case "Off"                   ' 2008.10.20 変更
                            Return myEspAuthAlgorithm_Off
                        Case "Md5"                   ' 2008.10.20 変更
                            Return myEspAuthAlgorithm_Md5
                        Case "Sha1"                  ' 2008.10.20 変更
                            Return myEspAuthAlgorithm_Sha1
                        Case Else
                            Return ""
                    End Select
                Case SUBITEM_AH_AUTH
                    Select Case .AhAuthAlgorithm
                        Case "Off"                    ' 2008.10.20 変更
                            Return myAhAuthAlgorithm_Off
                        Case "Md5"                    ' 2008.10.20 変更
                            Return myAhAuthAlgorithm_Md5
                        Case "Sha1"                   ' 2008.10.20 変更
                            Return myAhAuthAlgorithm_Sha1
                        Case Else
                            Return ""
                    End Select
                ' An item number with no mapping yields an empty cell.
                Case Else
                    Return ""
            End Select
        End With
    End Function


#End Region

#Region "一覧に表示するかどうか"
    ''' <summary>
    ''' 一覧に表示するかどうか
    ''' </summary>
    Private Function IsView(ByVal objIpsecSaInfo As CIpsecSaInfo) As Boolean
        ' Every entry is shown; DispListView, GetDataCount and the mapping from Tag to list
        ' position all depend on this holding.
        Return True
    End Function
#End Region

#Region " 一覧項目の更新 "
    ''' <summary>
    ''' 一覧項目の更新
    ''' </summary>
    Private Sub UpDateListView()
        ' Redraws every existing row in place from its entry without rebuilding the list, so
        ' selection and row order are kept.
        Dim objListViewItem As ListViewItem

        For Each objListViewItem In lstSetting.Items
            Call DispListViewItem(objListViewItem)
        Next
    End Sub

#End Region

#Region " 一覧項目へのデータ表示 "
    ''' <summary>
    ''' 一覧項目へのデータ表示
    ''' </summary>
    ''' <param name="objListViewItem">一覧項目</param>
    Private Sub DispListViewItem(ByVal objListViewItem As ListViewItem)
        Dim objIpsecSaInfo As CIpsecSaInfo
        Dim i As Integer
        Dim j As Integer

        ' The row's Tag gives the entry's list position; the default property then reads that
        ' entry from the working list.
        objIpsecSaInfo = Me.GetObject(Me.GetObjectIndex(objListViewItem))

        With objListViewItem
            j = 0
            ' Assumes the row already has one subitem per column, as DispListView creates them; j
            ' walks the subitems in step with i over the columns.
            .SubItems(j).Text = GetItemData(objIpsecSaInfo, myListColumnCollection(0).ItemNo)
            For i = 1 To myListColumnCollection.Count - 1
                j = j + 1
                .SubItems(j).Text = GetItemData(objIpsecSaInfo, myListColumnCollection(i).ItemNo)
            Next
        End With
    End Sub

#End Region


#Region " ListViewのアイテムの情報を取得 "
    ''' <summary>
    ''' ListViewのアイテムの情報を取得する
    ''' </summary>
    Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) As Integer
        ' Converts the Tag set by DispListView back to a list position; a row not made by
        ' DispListView would carry no such Tag.
        Return CInt(intListViewItem.Tag)
    End Function
#End Region

#Region " データの取得 "
    ''' <summary>
    ''' プロパティ: 一覧のオブジェクト
    ''' </summary>
    Default Friend Property [GetObject](ByVal intObjectIndex As Integer) As CIpsecSaInfo
        Get
            ' Indexes straight into the working list, so the Set path replaces the entry in place,
            ' which is how an accepted edit is stored.
            Return myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList.Item(intObjectIndex)
        End Get

        Set(ByVal Value As CIpsecSaInfo)
            myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList.Item(intObjectIndex) = Value
        End Set
    End Property

#End Region

#Region " データの取得 "
    ''' <summary>
    ''' データの取得
    ''' </summary>
    Public Sub GetData(ByRef _TcpipGeneral As CTcpipGeneral)
        ' When the control is disabled, the list loaded by SetData is handed back, so edits made
        ' before disabling are not reported; only the list reference is assigned here.
        If Me.Enabled = True Then
            _TcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList = myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList
        Else
            _TcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList = myOriginalTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList
        End If
    End Sub
#End Region

#Region " GetText "
    Public Function GetText() As String
        ' An empty string is returned when the control is enabled or when values are set to be
        ' kept on the spread; otherwise the parameter info supplies its no-setting message.
        If (Me.Enabled Or GetDoDispValueOnSpread(myDispSpread)) Then
            ' ダイコンに設定値を保存する場合 または Enableがtrue（選択されている)の場合

            ' 選択時は空文字を表示
            Return ""
        Else
            ' ダイコンに設定値を保存しない場合 かつ Enableがfalse（選択されていない)の場合

            Return myParameterInfo.GetNoSettingMessage()
        End If
    End Function
#End Region

#Region " CreateValueList "
#Region " 値リストの作成 "
    ''' <summary>
    ''' 値リストの作成
    ''' </summary>
    Public Function CreateValueList(ByVal _TcpipGeneral As CTcpipGeneral) As String
        ' Builds the count, a comma, and then five comma-terminated fields per entry: IsEntry's
        ' text and the security protocol, ESP encryption, ESP authentication and AH authentication
        ' codes. For two entries the result has 1 + 2 × 5 fields and ends with a comma.
        Dim strValueList As System.Text.StringBuilder
        ' Holds the count as text despite its name, since it is joined directly into the result.
        Dim intCount As String
        Dim intTmpCount As Integer


        intCount = ""
        strValueList = New System.Text.StringBuilder()

        ' A Nothing list and an empty list both give "0,"; only the Nothing case skips the loop.
        If _TcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList Is Nothing Then
            intCount = "0"
        Else
            intTmpCount = _TcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList.Count
            intCount = intTmpCount.ToString()

            For Each objIpsecSaInfo As CIpsecSaInfo In _TcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList
                With objIpsecSaInfo
                    strValueList.Append(.IsEntry.ToString() + ",")
                    strValueList.Append(.SecurityProtocol + ",")
                    strValueList.Append(.EspEncryptionAlgorithm + ",")
                    strValueList.Append(.EspAuthAlgorithm + ",")
                    strValueList.Append(.AhAuthAlgorithm + ",")

                End With
            Next objIpsecSaInfo
        End If

        Return intCount + "," + strValueList.ToString()

    End Function

#End Region
#End Region

#Region " GetValue "
    Public Function GetValue() As String
        ' Same enabled rule as GetData: a disabled control returns the values of the loaded
        ' snapshot.
        If Me.Enabled Then
            Return CreateValueList(Me.myTcpipGeneral)
        Else
            Return CreateValueList(Me.myOriginalTcpipGeneral)
        End If
    End Function

#End Region

    ''' <summary>
    ''' 初期化処理。SetData より前に呼ぶ（DispListView が列と myParameterInfo を読むため）。
    ''' </summary>
    Public Sub InitControl(ByRef objToolTip As ToolTip, ByVal objParameterInfo As CParameterInfo, _
                           Optional ByVal enmDispSpread As DoDispValueOnSpread = DoDispValueOnSpread.Yes)
        ' Stored first because GetText, the message box and the dialogs read these later.
        myParameterInfo = objParameterInfo
        myDispSpread = enmDispSpread

        ' Column definitions must exist before InitListView, since ResetListColumns adds one
        ' ListView column per definition.
        Call CreateListColumns()
        Call InitListView()

        myMessageBox = New Library.CMessageBox(objParameterInfo.MessageBoxTitle)

        'リソース取得
        myDispCounterResource = Library.CResource.GetResource("Disp_Counter", "", "")
        mySecurityProtocol_Off = Library.CResource.GetResource("IpsecSa_SecurityProtocol_Off", "", "")
        mySecurityProtocol_Ah = Library.CResource.GetResource("IpsecSa_SecurityProtocol_Ah", "", "")
        mySecurityProtocol_Esp = Library.CResource.GetResource("IpsecSa_SecurityProtocol_Esp", "", "")
        mySecurityProtocol_EspAh = Library.CResource.GetResource("IpsecSa_SecurityProtocol_EspAh", "", "")
        myEspEncryptionAlgorithm_Off = Library.CResource.GetResource("IpsecSa_EspEncryptionAlgorithm_Off", "", "")
        myEspEncryptionAlgorithm_DesCbc = Library.CResource.GetResource("IpsecSa_EspEncryptionAlgorithm_DesCbc", "", "")
        myEspEncryptionAlgorithm_3DesCbc = Library.CResource.GetResource("IpsecSa_EspEncryptionAlgorithm_3DesCbc", "", "")
        myEspEncryptionAlgorithm_AesCbc = Library.CResource.GetResource("IpsecSa_EspEncryptionAlgorithm_AesCbc", "", "")
        myEspEncryptionAlgorithm_AesCtr = Library.CResource.GetResource("IpsecSa_EspEncryptionAlgorithm_AesCtr", "", "")
        myEspEncryptionAlgorithm_EspNull = Library.CResource.GetResource("IpsecSa_EspEncryptionAlgorithm_EspNull", "", "")
        myEspAuthAlgorithm_Off = Library.CResource.GetResource("IpsecSa_EspAuthAlgorithm_Off", "", "")
        myEspAuthAlgorithm_Md5 = Library.CResource.GetResource("IpsecSa_EspAuthAlgorithm_Md5", "", "")
        myEspAuthAlgorithm_Sha1 = Library.CResource.GetResource("IpsecSa_EspAuthAlgorithm_Sha1", "", "")
        myAhAuthAlgorithm_Off = Library.CResource.GetResource("IpsecSa_AhAuthAlgorithm_Off", "", "")
        myAhAuthAlgorithm_Md5 = Library.CResource.GetResource("IpsecSa_AhAuthAlgorithm_Md5", "", "")
        myAhAuthAlgorithm_Sha1 = Library.CResource.GetResource("IpsecSa_AhAuthAlgorithm_Sha1", "", "")

        ' Context menu captions use resource keys made from the namespace prefix and the control
        ' name.
        ctmAppend_AcsD.Text = Library.CResource.GetResource(GetNameSpace() & "ctmAppend_AcsD", "", "")
        ctmEdit_AcsD.Text = Library.CResource.GetResource(GetNameSpace() & "ctmEdit_AcsD", "", "")
        ctmRemove.Text = Library.CResource.GetResource(GetNameSpace() & "ctmRemove", "", "")
    End Sub

#Region " GetNameSpace "
    ''' <summary>
    ''' 名前空間を取得する
    ''' </summary>
    Private Function GetNameSpace() As String
        ' Fixed prefix joined with a control name to form a resource key for the context menu
        ' captions.
        Return "DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpMailReseiveSmtpSetting.pnlDetail.grpSetting.ctlIpsecSa."
    End Function
#End Region

#Region " イニシャル処理 "

    Private Sub InitListView()
        ' Passes EditContextMenu to the shared list styling helper, then rebuilds the columns.
        Library.CFormUtility.SetListViewStyle(lstSetting, EditContextMenu, Nothing, True)
        Call ResetListColumns()
    End Sub

    Private Sub ResetListColumns()
        With lstSetting
            ' ListView.Clear removes items and columns alike, so the columns are re-added from the
            ' definitions in collection order.
            .Clear()
            For Each ListColumn As CListColumn In myListColumnCollection
                ListColumn.AddColumn(.Columns)
            Next
        End With
    End Sub

    Private Sub CreateListColumns()
        'カラム定義
        myListColumnCollection = New CListColumnCollection
        ' The order of these Add calls fixes column positions; the number column must stay first
        ' because DispListView reads position SUBITEM_NUMBER (0) for the item text. Widths are 30
        ' for the number and 120 for the others.
        myListColumnCollection.Add(New CListColumn(SUBITEM_NUMBER, Library.CResource.GetResource("ColumnName_Number", "", ""), 30, Windows.Forms.HorizontalAlignment.Left, True))
        myListColumnCollection.Add(New CListColumn(SUBITEM_SECURITY, Library.CResource.GetResource("ColumnName_SecurityProtocol", "", ""), 120, Windows.Forms.HorizontalAlignment.Left, True))
        myListColumnCollection.Add(New CListColumn(SUBITEM_ENCRYPTION, Library.CResource.GetResource("ColumnName_EspEncryptionAlgorithm", "", ""), 120, Windows.Forms.HorizontalAlignment.Left, True))
        myListColumnCollection.Add(New CListColumn(SUBITEM_AUTHENTICATION, Library.CResource.GetResource("ColumnName_EspAuthAlgorithm", "", ""), 120, Windows.Forms.HorizontalAlignment.Left, True))
        myListColumnCollection.Add(New CListColumn(SUBITEM_AH_AUTH, Library.CResource.GetResource("ColumnName_AhAuthAlgorithm", "", ""), 120, Windows.Forms.HorizontalAlignment.Left, True))
    End Sub

#End Region

#Region " 追加・編集・削除ボタン "
    ''' <summary>
    ''' 削除ボタンを押して、選択されているオブジェクトを削除する
    ''' </summary>
    Private Sub btnDelete_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete_Acs.Click

        Dim intIndex As Integer
        Dim intCounter As Integer
        Dim objIpsecSaInfo As CIpsecSaInfo

        ' Nothing changes unless the user confirms with Yes.
        If myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem") = Windows.Forms.DialogResult.Yes Then
            ' Removes from the last selected row back to the first; SelectedItems is in ascending
            ' row order, so earlier positions stay valid. With rows tagged 1 and 3 selected, entry
            ' 3 goes first, then entry 1; the other order would shift entry 3 to position 2 and
            ' remove the wrong one.
            For intIndex = lstSetting.SelectedItems.Count - 1 To 0 Step -1
                myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList.RemoveAt(GetObjectIndex(lstSetting.SelectedItems.Item(intIndex)))
            Next

            ' Renumbers the remaining entries' Index from "1" upward, so after deleting one of
            ' four entries they read "1" to "3" and the number column stays contiguous.
            intCounter = 1
            For Each objIpsecSaInfo In myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList
                objIpsecSaInfo.Index = intCounter.ToString()
                intCounter = intCounter + 1
            Next

            ' A full refill is needed because positions, Tags and numbers have all changed.
            Call DispListView()
            RaiseEvent DataChanged(Me, e)
        End If
    End Sub

    ''' <summary>
    ''' 追加ボタン押下処理。ダイアログで入力した新しいエントリーを、OKのときリストの末尾に追加する
    ''' </summary>
    Private Sub btnAdd_AcsD_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd_AcsD.Click
        Dim EditDlg As New Network.Ipsec.FIpsecSaSettingRdo(Me.myParameterInfo)
        Try
            ' The new entry is numbered one past the current count, e.g. "4" when three exist,
            ' matching the contiguous numbering kept by the delete handler.
            EditDlg.EditIpsecSaInfo = New DataObjectV511s.Device.AdminSetting.Network.Parameter.CIpsecSaInfo
            EditDlg.EditIpsecSaInfo.Index = (myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList.Count + 1).ToString
            ' The dialog gets a copy of the list, so nothing it does to that list reaches the
            ' working data; only the accepted entry is appended below.
            EditDlg.EditIpsecSaInfoList = myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList.Copy()
            If EditDlg.ShowDialog() = DialogResult.OK Then
                myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList.Add(EditDlg.EditIpsecSaInfo)
                Call DispListView()
                RaiseEvent DataChanged(Me, e)
            End If
        Finally
            ' Disposed in Finally so the modal form is released whether the user accepts, cancels
            ' or an exception occurs.
            EditDlg.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' 編集ボタンを押して設定内容を編集する
    ''' </summary>
    ''' <param name="sender">呼び出し元</param>
    ''' <param name="e">イベントハンドラ</param>
    Private Sub btnEdit_AcsD_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEdit_AcsD.Click
        Dim EditDlg As Network.Ipsec.FIpsecSaSettingRdo
        Dim intIndex As Integer
        Dim intObjectIndex As Integer

        EditDlg = New Network.Ipsec.FIpsecSaSettingRdo(Me.myParameterInfo)

        ' Takes the first selected row; the edit button is enabled only when exactly one row is
        ' selected.
        intIndex = lstSetting.SelectedIndices.Item(0)
        intObjectIndex = GetObjectIndex(lstSetting.Items.Item(intIndex))
        Try
            ' The dialog edits a copy, so cancelling leaves the stored entry untouched.
            EditDlg.EditIpsecSaInfo = Me.GetObject(intObjectIndex).Copy()
            EditDlg.EditIpsecSaInfoList = myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList.Copy()


            If EditDlg.ShowDialog() = DialogResult.OK Then
                ' On OK the copy replaces the entry at the row's list position, and only that row
                ' is redrawn since order and count are unchanged.
                Me.GetObject(intObjectIndex) = EditDlg.EditIpsecSaInfo
                Call DispListViewItem(lstSetting.Items(intIndex))
                lstSetting.Focus()
                RaiseEvent DataChanged(Me, e)
            End If

        Finally
            EditDlg.Dispose()
            EditDlg = Nothing
        End Try

    End Sub


    Private Sub ctmAppend_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctmAppend_AcsD.Click
        ' Menu items forward to the buttons so each action has one handler.
        btnAdd_AcsD.PerformClick()
    End Sub

    Private Sub ctmEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctmEdit_AcsD.Click
        btnEdit_AcsD.PerformClick()
    End Sub

    Private Sub ctmRemove_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctmRemove.Click
        btnDelete_Acs.PerformClick()
    End Sub


    ''' <summary>
    ''' doubleclick off button
    ''' </summary>
    Private Sub lstSetting_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSetting.DoubleClick
        ' Double-click acts as the edit button; the buttons are refreshed afterwards since the
        ' click may have changed the selection.
        btnEdit_AcsD.PerformClick()
        SetButtonsEnabled()
    End Sub

    ''' <summary>
    ''' key up 
    ''' </summary>
    Private Sub lstSetting_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstSetting.KeyUp
        ' Selection can change by keyboard or by mouse, so the buttons are re-evaluated after
        ' either.
        SetButtonsEnabled()
    End Sub

    ''' <summary>
    ''' mouse up 
    ''' </summary>
    Private Sub lstSetting_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstSetting.MouseUp
        SetButtonsEnabled()
    End Sub
#End Region


End Class
End Namespace
