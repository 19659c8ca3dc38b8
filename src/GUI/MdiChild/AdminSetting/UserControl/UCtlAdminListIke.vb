' Shows the IKE entries of an IPsec setting in a list view, lets the user add, edit and delete
' them through a dialog, and returns the result either as data or as a comma-separated value
' string. InitControl must run first to build the columns, the message box and the display
' strings. SetData then keeps the working settings plus a copy and fills the list through
' DispListView. Each row's Tag holds its position in IkeInfoList, and the edit, delete and refresh
' paths use it to reach the entry. Add and delete rebuild the whole list, while edit redraws one
' row, and each of them raises DataChanged. GetData, GetValue and GetText use the working data
' while the control is enabled and the copy otherwise.
#Region " Imports "

Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.MainControl
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.Ipsec
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

#End Region

#Region " UCtlAdminListIke"

Namespace GUI.MdiChild.AdminSetting.UserControl

    ''' <summary>
    ''' リストコントロール定義
    ''' </summary>
    ''' <remarks></remarks>
    Partial Public Class UCtlAdminListIke
        Inherits System.Windows.Forms.UserControl

#Region " Public Custom Event "
        ''' <summary>
        ''' データ変更イベントデリゲート定義
        ''' </summary>
        ''' <param name="sender">UCtlAdminListIkeのハンドル</param>
        ''' <param name="e">イベントより取得する値</param>
        ''' <remarks></remarks>
        Public Delegate Sub DataChangedEventHandler( _
                            ByVal sender As Object, _
                            ByVal e As EventArgs)

        ''' <summary>
        ''' データ変更イベント定義
        ''' </summary>
        ''' <remarks></remarks>
        Public Event DataChanged As DataChangedEventHandler
#End Region

#Region " Private Const "

        ' 項目番号
        Private Const SUBITEM_NUMBER As Integer = 0
        ''' <summary>
        ''' These item numbers are stored as each column's ItemNo in CreateListColumns and are the
        ''' keys GetItemData switches on, so a column's content is chosen by number, not by its
        ''' position.
        ''' </summary>
        Private Const SUBITEM_ENCRYPTION As Integer = 1
        Private Const SUBITEM_AUTHENTICATION As Integer = 2

#End Region

#Region " Private Member "
        ''' <summary>
        ''' Supplies the message box title, the no-setting text and the dialog's parameters, so it
        ''' must be set by InitControl before any button is used.
        ''' </summary>
        Private myParameterInfo As CParameterInfo                                       ' パラメータインフォ
        ''' <summary>
        ''' Holds the size of the whole IkeInfoList, set by GetDataCount and shown by DispCounter.
        ''' </summary>
        Private myDataCount As Integer                                                  ' データ数
        Private myDispSpread As CConst.DoDispValueOnSpread                              ' 値表示設定（表示フラグ）
        Private myTcpipGeneral As CTcpipGeneral                                         ' TCPIP設定クラス
        ''' <summary>
        ''' A copy taken in SetData. GetData and GetValue fall back to it when the control is
        ''' disabled, so edits made in the list are then not reported.
        ''' </summary>
        Private myOriginalTcpipGeneral As CTcpipGeneral                                 ' TCPIP設定クラス保持用
        Private myListColumnCollection As CListView.CListColumnCollection               ' リストカラムコレクション
        Private myMessageBox As CMessageBox                                             ' メッセージボックスクラス
        ''' <summary>
        ''' Format string taking the current count as {0} and the limit 4 as {1}.
        ''' </summary>
        Private myDispCounterResource As String
        ''' <summary>
        ''' Display strings for the algorithm values, loaded once in InitControl and returned by
        ''' GetItemData.
        ''' </summary>
        Private myEncryptionAlgorithm_Off As String
        Private myEncryptionAlgorithm_DesCbc As String
        Private myEncryptionAlgorithm_3DesCbc As String
        Private myAuthenticationAlgorithm_Off As String
        Private myAuthenticationAlgorithm_Md5 As String
        Private myAuthenticationAlgorithm_Sha1 As String
#End Region

#Region " Public Method "

        ''' <summary>
        ''' ヘルプテキストを取得または設定します
        ''' </summary>
        ''' <value>ヘルプテキスト</value>
        ''' <returns>ヘルプテキスト</returns>
        ''' <remarks></remarks>
        Public Property HelpText() As String
            Get
                Return Me.lblDetail.Text
            End Get
            Set(ByVal Value As String)
                Me.lblDetail.Text = Value
            End Set
        End Property

        ''' <summary>
        ''' データ設定処理
        ''' </summary>
        ''' <param name="_TcpipGeneral"></param>
        ''' <remarks></remarks>
        Public Sub SetData(ByVal _TcpipGeneral As CTcpipGeneral)
            ' The working settings that the list edits, and the source of every row.
            Me.myTcpipGeneral = _TcpipGeneral
            ' The copy is taken before the list is drawn, so it holds the state as it was passed
            ' in.
            Me.myOriginalTcpipGeneral = _TcpipGeneral.Copy

            Me.DispListView()
        End Sub

        ''' <summary>
        ''' リストビュー表示処理
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub DispListView()
            ' Rebuilds every row from IkeInfoList and then refreshes the buttons and the counter.
            Dim intIndex As Integer
            Dim intCounter As Integer
            Dim lstViewItem As ListViewItem
            intCounter = 0

            Me.Cursor = Cursors.WaitCursor
            With Me.lstSetting
                .BeginUpdate()
                .Items.Clear()
                ' Removing the sorter keeps rows in insertion order, so row order matches list
                ' order and the Tag values ascend down the list, which the delete handler relies
                ' on.
                .ListViewItemSorter = Nothing
                Dim objIkeinfo As CIkeInfo
                ' A list that is Nothing simply leaves the view empty; the counter then shows 0.
                If IsNothing(Me.myTcpipGeneral.Ipsec.Ike.IkeInfoList) = False Then
                    For Each objIkeinfo In Me.myTcpipGeneral.Ipsec.Ike.IkeInfoList
                        ' IsView accepts every entry, so the counter advances for each entry and
                        ' Tag equals the entry's position in IkeInfoList (0, 1, 2 for three
                        ' entries).
                        If Me.IsView(objIkeinfo) = True Then
                            ' The first column's value becomes the item text, and each further
                            ' column is added as a subitem in column order.
                            lstViewItem = .Items.Add(Me.GetItemData(objIkeinfo, Me.myListColumnCollection(0).ItemNo))
                            With lstViewItem
                                For intIndex = 1 To Me.myListColumnCollection.Count - 1
                                    .SubItems.Add(Me.GetItemData(objIkeinfo, Me.myListColumnCollection(intIndex).ItemNo))
                                Next
                                .Tag = intCounter
                            End With
                            intCounter = intCounter + 1
                        End If
                    Next
                End If
                .EndUpdate()
                ' Items.Clear emptied the selection, so whenever the list is not empty the first
                ' row ends up selected, which gives edit and delete a target.
                If .Items.Count > 0 Then
                    If .SelectedItems.Count = 0 Then
                        .Items(0).Selected = True
                    End If
                End If
            End With
            ' ボタン設定（操作に連動してボタン状態を変更する）
            Me.SetButtonsEnabled()
            ' カウンタ設定
            Me.GetDataCount()
            Me.DispCounter()
            Me.Cursor = Cursors.Default
        End Sub

        ''' <summary>
        ''' カウンタ設定
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub DispCounter()
            ' For example, with two entries the resource format receives "2" and "4".
            Me.lblCount.Text = String.Format(Me.myDispCounterResource, Me.myDataCount.ToString, (4).ToString)
        End Sub

        ''' <summary>
        ''' 登録数を取得する
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub GetDataCount()
            ' Counts the full list rather than the rows shown; the two agree while IsView accepts
            ' everything.
            If IsNothing(Me.myTcpipGeneral.Ipsec.Ike.IkeInfoList) = True Then
                Me.myDataCount = 0
            Else
                Me.myDataCount = Me.myTcpipGeneral.Ipsec.Ike.IkeInfoList.Count
            End If
        End Sub

        ''' <summary>
        ''' ボタンを設定する
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub SetButtonsEnabled()
            ' Add stays enabled until 4 rows exist. Edit needs exactly one selected row because it
            ' reads only the first selected index. Delete accepts one or more rows.
            Select Case Me.lstSetting.SelectedItems.Count
                Case 0
                    Me.SetEnabledAddButton(Not (Me.IsFull))
                    Me.SetEnabledEditButton(False)
                    Me.SetEnabledDeleteButton(False)
                Case 1
                    Me.SetEnabledAddButton(Not (Me.IsFull))
                    Me.SetEnabledEditButton(True)
                    Me.SetEnabledDeleteButton(True)
                Case Else
                    Me.SetEnabledAddButton(Not (Me.IsFull))
                    Me.SetEnabledEditButton(False)
                    Me.SetEnabledDeleteButton(True)
            End Select
        End Sub

        ''' <summary>
        ''' Listviewの登録数をチェックする
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function IsFull() As Boolean

            ' Counts rows in the view, so with 4 rows IsFull is True and Add and its menu item are
            ' disabled.
            If Me.lstSetting.Items.Count < 4 Then
                Return False
            Else
                Return True
            End If

        End Function

        ''' <summary>
        ''' 追加ボタンを設定する
        ''' </summary>
        ''' <param name="blnEnable"></param>
        ''' <remarks></remarks>
        Private Sub SetEnabledAddButton(ByVal blnEnable As Boolean)
            ' Each action has a button and a context menu item, and the two are kept in the same
            ' state.
            Me.btnAdd_AcsD.Enabled = blnEnable
            Me.ctmAppend_AcsD.Enabled = blnEnable
        End Sub

        ''' <summary>
        ''' 編集ボタン設定
        ''' </summary>
        ''' <param name="blnEnable"></param>
        ''' <remarks></remarks>
        Private Sub SetEnabledEditButton(ByVal blnEnable As Boolean)
            Me.btnEdit_AcsD.Enabled = blnEnable
            Me.ctmEdit_AcsD.Enabled = blnEnable
        End Sub

        ''' <summary>
        ''' 削除ボタン設定
        ''' </summary>
        ''' <param name="blnEnable"></param>
        ''' <remarks></remarks>
        Private Sub SetEnabledDeleteButton(ByVal blnEnable As Boolean)
            Me.btnDelete_Acs.Enabled = blnEnable
            Me.ctmRemove.Enabled = blnEnable
        End Sub

        ''' <summary>
        ''' 各種データからListView表示用の値を返します
        ''' </summary>
        ''' <param name="objIkeInfo">objIkeInfo</param>
        ''' <param name="intItemNo">項目番号</param>
        ''' <remarks>ListView表示用の値</remarks>
        Private Function GetItemData(ByVal objIkeInfo As CIkeInfo, ByVal intItemNo As Integer) As String
            ' Maps an entry and an item number to the cell text. Unrecognised algorithm values and
            ' unknown item numbers give an empty cell.
            With objIkeInfo
                Select Case intItemNo
                    Case SUBITEM_NUMBER
                        ' Index is the entry's 1-based number as a string, kept in sequence by the
                        ' add and delete handlers.
                        Return .Index
                    Case SUBITEM_ENCRYPTION
                        ' The stored values are fixed keys such as "Des_Cbc"; only the text shown
                        ' is localised.
                        Select Case .EncryptionAlgorithm
                            Case "Off"
                                Return Me.myEncryptionAlgorithm_Off
                            Case "Des_Cbc"
                                Return Me.myEncryptionAlgorithm_DesCbc
                            Case "3Des_Cbc"
                                Return Me.myEncryptionAlgorithm_3DesCbc
                            Case Else
                                Return ""
                        End Select
                    Case SUBITEM_AUTHENTICATION
                        Select Case .AuthenticationAlgorithm
                            Case "Off"
                                Return Me.myAuthenticationAlgorithm_Off
                            Case "Md5"
                                Return Me.myAuthenticationAlgorithm_Md5
                            Case "Sha1"
                                Return Me.myAuthenticationAlgorithm_Sha1
                            Case Else
                                Return ""
                        End Select
                    Case Else
                        Return ""
                End Select
            End With
        End Function

        ''' <summary>
        ''' 指定されたIKE情報が現在の表示条件で一覧に表示するかを返します
        ''' </summary>
        ''' <param name="objIkeInfo">objIkeInfo</param>
        ''' <returns>True: 表示する / False: 表示しない</returns>
        ''' <remarks></remarks>
        Private Function IsView(ByVal objIkeInfo As CIkeInfo) As Boolean
            ' Every entry is accepted, so no entry is filtered out of the list.
            Return True
        End Function

        ''' <summary>
        ''' リストビュー情報の更新
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub UpDateListView()
            ' Rewrites the text of the existing rows in place without rebuilding them, so the
            ' selection and the Tag values are kept.
            Dim lstViewItem As ListViewItem
            For Each lstViewItem In Me.lstSetting.Items
                Me.DispListViewItem(lstViewItem)
            Next
        End Sub

        ''' <summary>
        ''' リストビューアイテム情報の更新
        ''' </summary>
        ''' <param name="objListViewItem"></param>
        ''' <remarks></remarks>
        Private Sub DispListViewItem(ByVal objListViewItem As ListViewItem)
            ' Reaches the entry through the row's Tag and rewrites subitem 0 (the item text) and
            ' one subitem per further column. The row must already have that many subitems, as
            ' DispListView creates.
            Dim intSubItemCount As Integer
            Dim intIndex As Integer
            Dim objIkeInfo As CIkeInfo = Me.GetObject(Me.GetObjectIndex(objListViewItem))
            With objListViewItem
                intSubItemCount = 0
                .SubItems(intSubItemCount).Text = Me.GetItemData(objIkeInfo, Me.myListColumnCollection(0).ItemNo)
                For intIndex = 1 To Me.myListColumnCollection.Count - 1
                    intSubItemCount = intSubItemCount + 1
                    .SubItems(intSubItemCount).Text = Me.GetItemData(objIkeInfo, Me.myListColumnCollection(intIndex).ItemNo)
                Next
            End With
        End Sub

        ''' <summary>
        ''' IKE情報の呼出しインデックスを取得します
        ''' </summary>
        ''' <param name="intListViewItem">ListViewItem</param>
        ''' <returns>IKE情報の呼出しインデックス</returns>
        ''' <remarks></remarks>
        Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) As Integer
            ' Tag was set to an Integer position by DispListView.
            Return CType(intListViewItem.Tag, Integer)
        End Function

        ''' <summary>
        ''' IKE情報を取得するためのプロパティ
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Property GetObject(ByVal intObjectIndex As Integer) As CIkeInfo
            Get
                ' Indexes IkeInfoList directly; the setter replaces the entry at that position.
                Return Me.myTcpipGeneral.Ipsec.Ike.IkeInfoList(intObjectIndex)
            End Get
            Set(ByVal Value As CIkeInfo)
                Me.myTcpipGeneral.Ipsec.Ike.IkeInfoList(intObjectIndex) = Value
            End Set
        End Property

        ''' <summary>
        ''' 実データを取得します
        ''' </summary>
        ''' <param name="_TcpipGeneral"></param>
        ''' <remarks></remarks>
        Public Sub GetData(ByRef _TcpipGeneral As CTcpipGeneral)
            ' Only the list reference is handed back, not a copy: the edited list when enabled,
            ' and the list from the SetData copy otherwise.
            If Me.Enabled = True Then
                _TcpipGeneral.Ipsec.Ike.IkeInfoList = Me.myTcpipGeneral.Ipsec.Ike.IkeInfoList

            Else
                _TcpipGeneral.Ipsec.Ike.IkeInfoList = Me.myOriginalTcpipGeneral.Ipsec.Ike.IkeInfoList
            End If
        End Sub

        ''' <summary>
        ''' テキストを取得します
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function GetText() As String
            ' No text is needed when the control is enabled or when the display setting asks for
            ' values to be shown; otherwise the parameter info's no-setting message is returned.
            If Me.Enabled = True Or CConst.GetDoDispValueOnSpread(Me.myDispSpread) = True Then
                Return "" ' 処理なし
            Else
                Return Me.myParameterInfo.GetNoSettingMessage
            End If
        End Function

        ''' <summary>
        ''' パラメータ情報を生成します
        ''' </summary>
        ''' <param name="_TcpipGeneral"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function CreateValueList(ByVal _TcpipGeneral As CTcpipGeneral) As String
            ' Builds the count, then per entry IsEntry, authentication and encryption, each
            ' followed by a comma. Example: two entries (True, Md5, Des_Cbc) and (False, Off, Off)
            ' give "2,True,Md5,Des_Cbc,False,Off,Off,". A list that is Nothing gives "0,".
            Dim strParameterName As String = ""
            Dim strParameter As String = ""
            Dim objIkeInfo As CIkeInfo
            If IsNothing(_TcpipGeneral.Ipsec.Ike.IkeInfoList) = True Then
                strParameterName = "0"
            Else
                Dim intDataCount As Integer = _TcpipGeneral.Ipsec.Ike.IkeInfoList.Count
                strParameterName = intDataCount.ToString

                For Each objIkeInfo In _TcpipGeneral.Ipsec.Ike.IkeInfoList
                    With objIkeInfo
                        strParameter &= .IsEntry.ToString & ","
                        strParameter &= .AuthenticationAlgorithm & ","
                        strParameter &= .EncryptionAlgorithm & ","
                    End With
                Next
            End If
            Return strParameterName & "," & strParameter
        End Function

        ''' <summary>
        ''' パラメータ情報を返します
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function GetValue() As String
            ' Same rule as GetData: the working list while enabled, the copy otherwise.
            If Me.Enabled = True Then
                Return Me.CreateValueList(Me.myTcpipGeneral)
            Else
                Return Me.CreateValueList(Me.myOriginalTcpipGeneral)
            End If
        End Function

        ''' <summary>
        ''' 初期化処理。SetData より前に呼ぶ（DispListView が列と myParameterInfo を読むため）。
        ''' </summary>
        Public Sub InitControl(ByRef objToolTip As ToolTip, ByVal objParameterInfo As CParameterInfo, _
                               Optional ByVal enmDispSpread As CConst.DoDispValueOnSpread = CConst.DoDispValueOnSpread.Yes)
            ' Must be stored before anything that opens the dialog or the message box uses it.
            Me.myParameterInfo = objParameterInfo
            Me.myDispSpread = enmDispSpread

            ' The columns must exist before InitListView, because ResetListColumns adds one list
            ' view column per entry of this collection.
            Call Me.CreateListColumns()
            Call Me.InitListView()

            Me.myMessageBox = New CMessageBox(objParameterInfo.MessageBoxTitle)

            'リソース取得
            Me.myDispCounterResource = CResource.GetResource("Disp_Counter", "", "")
            Me.myEncryptionAlgorithm_Off = CResource.GetResource("Ike_EncryptionAlgorithm_Off", "", "")
            Me.myEncryptionAlgorithm_DesCbc = CResource.GetResource("Ike_EncryptionAlgorithm_DesCbc", "", "")
            Me.myEncryptionAlgorithm_3DesCbc = CResource.GetResource("Ike_EncryptionAlgorithm_3DesCbc", "", "")
            Me.myAuthenticationAlgorithm_Off = CResource.GetResource("Ike_AuthenticationAlgorithm_Off", "", "")
            Me.myAuthenticationAlgorithm_Md5 = CResource.GetResource("Ike_AuthenticationAlgorithm_Md5", "", "")
            Me.myAuthenticationAlgorithm_Sha1 = CResource.GetResource("Ike_AuthenticationAlgorithm_Sha1", "", "")

            ' The menu texts are looked up under the prefix from GetNameSpace followed by the
            ' control name.
            Me.ctmAppend_AcsD.Text = CResource.GetResource(GetNameSpace() & "ctmAppend_AcsD", "", "")
            Me.ctmEdit_AcsD.Text = CResource.GetResource(GetNameSpace() & "ctmEdit_AcsD", "", "")
            Me.ctmRemove.Text = CResource.GetResource(GetNameSpace() & "ctmRemove", "", "")
        End Sub

#End Region

#Region " Private Method "

        ''' <summary>
        ''' 名前空間（クラスまで）を返します。
        ''' 得られるフォーマットは以下のとおりです。
        ''' </summary>
        ''' <returns>得られるフォーマットは以下のとおりです。
        ''' <para>（戻り値の例）Namespace.ClassName.Method</para>
        ''' </returns>
        ''' <remarks></remarks>
        Private Function GetNameSpace() As String
            ' Used only as the prefix for the resource keys of the context menu texts.
            Return "DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpMailReseiveSmtpSetting.pnlDetail.grpSetting.ctlIpsecIke."
        End Function

        ''' <summary>
        ''' リストビューのスタイル変更処理
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub InitListView()
            ' Applies the shared list view style with this control's context menu and then
            ' rebuilds the columns.
            CFormUtility.SetListViewStyle(Me.lstSetting, Me.EditContextMenu, Nothing, True)
            Me.ResetListColumns()
        End Sub

        ''' <summary>
        ''' リスト設定処理
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub ResetListColumns()
            Dim objListColumn As CListView.CListColumn
            With Me.lstSetting
                ' Clear on a ListView removes the columns as well as the items, so columns are
                ' never added twice.
                .Clear()
                For Each objListColumn In Me.myListColumnCollection
                    objListColumn.AddColumn(.Columns)
                Next
            End With
        End Sub

        ''' <summary>
        ''' リストヘッダー設定
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub CreateListColumns()
            ' Each column gets an item number, a localised header, a width and an alignment; the
            ' order of the Add calls is the order of the columns.
            Me.myListColumnCollection = New CListView.CListColumnCollection
            Me.myListColumnCollection.Add(New CListView.CListColumn(SUBITEM_NUMBER, CResource.GetResource("ColumnName_Number", "", ""), 30, HorizontalAlignment.Left, True))
            Me.myListColumnCollection.Add(New CListView.CListColumn(SUBITEM_ENCRYPTION, CResource.GetResource("ColumnName_EncryptionAlgorithm", "", ""), 120, HorizontalAlignment.Left, True))
            Me.myListColumnCollection.Add(New CListView.CListColumn(SUBITEM_AUTHENTICATION, CResource.GetResource("ColumnName_AuthenticationAlgorithm", "", ""), 120, HorizontalAlignment.Left, True))
        End Sub


        Private Sub btnDelete_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete_Acs.Click
            ' Nothing changes unless the user confirms with Yes.
            If Me.myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem") = Windows.Forms.DialogResult.Yes Then
                ' Goes from the last selected row to the first. Tags ascend down the list, so the
                ' higher positions are removed first and the lower ones stay valid. Example:
                ' selecting rows tagged 0 and 2 removes position 2 and then position 0.
                For intIndex As Integer = Me.lstSetting.SelectedItems.Count - 1 To 0 Step -1
                    Me.myTcpipGeneral.Ipsec.Ike.IkeInfoList.RemoveAt(Me.GetObjectIndex(Me.lstSetting.SelectedItems(intIndex)))
                Next
                ' Renumbers the remaining entries 1, 2, 3 so Index has no gaps and the add handler
                ' can use count + 1 for the next number.
                Dim intCount As Integer = 1
                For Each objIkeInfo As CIkeInfo In Me.myTcpipGeneral.Ipsec.Ike.IkeInfoList
                    objIkeInfo.Index = intCount.ToString
                    intCount = intCount + 1
                Next

                ' The list is rebuilt because the positions, and so the Tags, have shifted.
                Me.DispListView()
                RaiseEvent DataChanged(Me, e)
            End If
        End Sub

        ''' <summary>
        ''' 追加ボタン押下処理。ダイアログで入力した新しいエントリーを、OKのときリストの末尾に追加する
        ''' </summary>
        Private Sub btnAdd_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd_AcsD.Click
            ' The dialog is disposed in Finally whether it is confirmed or cancelled.
            Dim fIKeSetting As New FIkeSettingRdo(Me.myParameterInfo)
            Try
                fIKeSetting.EditIkeInfo = New CIkeInfo
                ' The new entry is numbered after the last one; for example, with three entries it
                ' gets "4".
                fIKeSetting.EditIkeInfo.Index = (Me.myTcpipGeneral.Ipsec.Ike.IkeInfoList.Count + 1).ToString
                If fIKeSetting.ShowDialog = Windows.Forms.DialogResult.OK Then
                    ' Appended only on OK; on cancel the list and the view are left unchanged.
                    Me.myTcpipGeneral.Ipsec.Ike.IkeInfoList.Add(fIKeSetting.EditIkeInfo)
                    Me.DispListView()
                    RaiseEvent DataChanged(Me, e)
                End If
            Finally
                fIKeSetting.Dispose()
            End Try
        End Sub

        ''' <summary>
        ''' Edits the first selected row; the button is enabled only when exactly one row is
        ''' selected.
        ''' </summary>
        Private Sub btnEdit_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit_AcsD.Click
            Dim fIKeSetting As New FIkeSettingRdo(Me.myParameterInfo)
            Dim objIkeInfo As CIkeInfo
            Dim intListIndex As Integer
            Dim intObjectIndex As Integer
            intListIndex = Me.lstSetting.SelectedIndices(0)
            intObjectIndex = Me.GetObjectIndex(Me.lstSetting.Items(intListIndex))
            Try
                objIkeInfo = Me.GetObject(intListIndex)
                ' The dialog works on a copy, so cancelling leaves the stored entry untouched.
                fIKeSetting.EditIkeInfo = objIkeInfo.Copy
                If fIKeSetting.ShowDialog = Windows.Forms.DialogResult.OK Then
                    ' On OK the edited copy replaces the entry, and only that row is redrawn,
                    ' which keeps the selection.
                    Me.GetObject(intListIndex) = fIKeSetting.EditIkeInfo
                    Me.DispListViewItem(Me.lstSetting.Items(intListIndex))
                    Me.lstSetting.Focus()
                    RaiseEvent DataChanged(Me, e)
                End If
            Finally
                fIKeSetting.Dispose()
                fIKeSetting = Nothing
            End Try
        End Sub

        Private Sub ctmAppend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmAppend_AcsD.Click
            ' Each menu item runs the matching button's click, so both paths share one handler.
            Me.btnAdd_AcsD.PerformClick()
        End Sub

        Private Sub ctmEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmEdit_AcsD.Click
            Me.btnEdit_AcsD.PerformClick()
        End Sub

        Private Sub ctmRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmRemove.Click
            Me.btnDelete_Acs.PerformClick()
        End Sub

        Private Sub lstSetting_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSetting.DoubleClick
            ' Goes through the edit button, and the button's enabled state decides whether the
            ' edit runs (for example, not with several rows selected).
            Me.btnEdit_AcsD.PerformClick()
            Me.SetButtonsEnabled()

        End Sub

        Private Sub lstSetting_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstSetting.KeyUp
            ' Selection can change by keyboard or mouse, so the button states are recomputed after
            ' each key or mouse release.
            Me.SetButtonsEnabled()
        End Sub

        Private Sub lstSetting_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstSetting.MouseUp
            Me.SetButtonsEnabled()
        End Sub

#End Region

    End Class

#End Region

End Namespace
