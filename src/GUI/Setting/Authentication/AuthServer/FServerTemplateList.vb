' Shows the device's external authentication servers in a list and their function permissions as
' checklist rows. The constructor stores the parameter info and device data, then sets up the form
' and the list columns. On Load, DispListView fills one row per server and DispCheckList shows the
' permission flags. GetItemData builds each cell's text from a column item number. DispListView
' reads the default server number into myDefaultNumber before any row is built, because
' GetItemData reads it when building the number column.
Namespace GUI.Setting.Authentication.AuthServer
    ''' <summary>
    ''' 外部サーバテンプレート一覧表示ダイアログ
    ''' </summary>
    Public Class FServerTemplateList

#Region "Field"

        ''' <summary>
        ''' Supplies the message box title, help path, list column definitions and the text lookups
        ''' that GetItemData uses for cells.
        ''' </summary>
        Private myParameterInfo As CParameterInfo

        ''' <summary>本体情報・外部サーバー設定を保持するクラス</summary>
        Private myDeviceInfo As DataObjectV511s.CDevice

        ''' <summary>MessageBoxの表示に使用するクラス</summary>
        Private myMessageBox As Library.CMessageBox

        '001 2008/12/09 Start
        ''' <summary>デフォルト指定のドメイン番号</summary>
        Private myDefaultNumber As String
        '001 2008/12/20 End

#End Region

#Region "Method"

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        ''' <param name="_ParameterInfo">パラメタ情報クラス</param>
        ''' <param name="_DeviceInfo">外部サーバー設定</param>
        Public Sub New(ByVal _ParameterInfo As CParameterInfo, _
                          ByVal _DeviceInfo As DataObjectV511s.CDevice)
            ' Runs first because myInit and InitListView use the designer controls this call
            ' creates, such as lstTemplate and btnClose_Acs.
            Call Me.InitializeComponent()

            '/* ダイアログの初期化 */
            Call Me.myInit(_ParameterInfo, _DeviceInfo)

        End Sub

        ''' <summary>
        ''' ダイアログの初期化 
        ''' </summary>
        ''' <param name="_ParameterInfo">パラメタ情報クラス</param>
        ''' <param name="_DeviceInfo">外部サーバー設定</param>
        Private Sub myInit(ByVal _ParameterInfo As CParameterInfo, _
                          ByVal _DeviceInfo As DataObjectV511s.CDevice)
            ' Stored before anything else, because every later step in myInit reads
            ' myParameterInfo.
            myParameterInfo = _ParameterInfo
            myDeviceInfo = _DeviceInfo

            ' The message box takes its title from the parameter info.
            myMessageBox = New Library.CMessageBox(myParameterInfo.MessageBoxTitle)

            '/* フォームの作成補助処理 */
            '/* ウィンドウのサイズ設定はSetFormStyleの前でないと動作しない */
            Call Library.CFormUtility.SetFormStyle(Me, _
                                 Library.CFormUtility.FormSizeType.Size_600_440, _
                                 Nothing, _
                                 Me.btnClose_Acs, _
                                 Nothing, Me.ToolTip1, Me.HelpProvider1, _
                                 myParameterInfo.HelpFolderPath, _
                                 True, False, True)

            '/* リストビューのイニシャル設定               */
            Call Me.InitListView()

        End Sub

        ''' <summary>リストビューの初期化</summary>
        Private Sub InitListView()
            ' Styles the list first, then builds the columns from DomainNameListColumn.
            ' DispListView walks the same definitions when adding subitems.
            Call Library.CFormUtility.SetListViewStyle(Me.lstTemplate, _
                                                        Me.ContextMenu1, _
                                                       Me.imgState, _
                                                       True)

            Call Utility.CAuthServerSetting.ResetListColumns(myParameterInfo.DomainNameListColumn, Me.lstTemplate)
        End Sub

        ''' <summary>使用許可設定を表示</summary>
        Private Sub DispCheckList()
            Dim setting As DataObjectV511s.Device.UserAuth.Parameter.CFunctionLimit

            ' The permission flags come from the server setting's FunctionLimit, and each flag is
            ' written to the checklist row with the matching key.
            setting = myDeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit

            With clbFunctionPermission
                ' BeginUpdate and EndUpdate wrap the six SetData calls so the list is redrawn
                ' once, not once per row.
                .BeginUpdate()
                .SetData("ListColumn_CopyEnabled", setting.IsEnableCopy)
                .SetData("ListColumn_ScanEnabled", setting.IsEnableScan)
                .SetData("ListColumn_FaxEnabled", setting.IsEnableFaxSend)
                .SetData("ListColumn_BoxEnabled", setting.IsEnableBox)
                .SetData("ListColumn_PrintEnabled", setting.IsEnablePrint)
                .SetData("ListColumn_PrinterSendEnabled", setting.IsEnablePrintSend)
                .EndUpdate()
            End With

            ' Only drops this local reference; the device data is not changed.
            setting = Nothing
        End Sub

        ''' <summary>
        ''' リストビューの表示を行う
        ''' </summary>
        Private Sub DispListView()
            ' Shows the wait cursor while rows are built; it is reset to the default at the end of
            ' this method.
            Me.Cursor = Cursors.WaitCursor

            '001 2008/12/09 Start
            '/* デフォルト番号の取得  */
            myDefaultNumber = myDeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.DefaultServer
            '001 2008/12/09 End

            With Me.lstTemplate
                ' By this point myDefaultNumber holds the current default server, which
                ' GetItemData uses to mark one row with "*".
                Dim objAuthenticationServerInfo As DataObjectV511s.Device.UserAuth.Parameter.CAuthenticationServerInfo

                Dim objListViewItem As ListViewItem, intColumn As Integer

                .BeginUpdate()
                ' Clears old rows and removes any sorter, so the rows keep the order of
                ' AuthenticationServerInfoList.
                .Items.Clear()
                .ListViewItemSorter = Nothing

                For Each objAuthenticationServerInfo In myDeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList
                    '/*サーバ情報を取得*/
                    objListViewItem = .Items.Add(Me.GetItemData(objAuthenticationServerInfo, 0))

                    ' The Tag holds the server's zero-based position, so an Index of "3" stores 2.
                    With objListViewItem
                        ' Starts at 1 because the first cell always holds the status text from
                        ' item 0, whatever column 0 is set to. Hidden columns are skipped, so each
                        ' row has one subitem per visible column.
                        For intColumn = 1 To myParameterInfo.DomainNameListColumn.Count - 1
                            If myParameterInfo.DomainNameListColumn(intColumn).ColumnVisible Then
                                .SubItems.Add(Me.GetItemData(objAuthenticationServerInfo, myParameterInfo.DomainNameListColumn(intColumn).ItemNo))
                            End If
                        Next intColumn

                        '/*サーバ情報のインデックスをListViewItemのTagプロパティに設定する*/
                        .Tag = CInt(objAuthenticationServerInfo.Index) - 1
                    End With

                Next objAuthenticationServerInfo

                .EndUpdate()

                ' Clear also removes any selection, so the first row is selected whenever the list
                ' has rows.
                If .Items.Count > 0 AndAlso .SelectedItems.Count = 0 Then
                    .Items(0).Selected = True
                End If
            End With

            Me.Cursor = Cursors.Default
        End Sub

        ''' <summary>ListViewに表示する文字列を生成します。</summary>
        Private Function GetItemData(ByVal objAuthenticationServerInfo As DataObjectV511s.Device.UserAuth.Parameter.CAuthenticationServerInfo, _
                                    ByVal intItemNo As Integer) As String
            Dim strSetting As String
            ' Each item number picks the content: 0 is the status, 1 is the number, 2 is the
            ' server name and 3 is the server type.
            Select Case intItemNo

                Case 0
                    strSetting = myParameterInfo.GetStatusMessage(objAuthenticationServerInfo.EditFlag)

                Case 1
                    ' Pads the index to two digits, so "3" becomes "03". A trailing "*" marks the
                    ' default server and a space is added otherwise, giving "03*" or "03 " of
                    ' equal width. Longer indexes are not cut.
                    strSetting = objAuthenticationServerInfo.Index.PadLeft(2, "0"c)
                    '001 2008/12/09 Start
                    '/* デフォルトサーバーであれば*をつける */
                    If objAuthenticationServerInfo.IsDefault(myDefaultNumber) = True Then
                        strSetting &= "*"
                    Else
                        strSetting &= Space(1)
                    End If
                    '001 2008/12/09 End

                Case 2
                    strSetting = myParameterInfo.GetServerName(objAuthenticationServerInfo)

                Case 3
                    strSetting = myParameterInfo.GetServerTypeName(objAuthenticationServerInfo)

                Case Else
                    ' Any other item number gives an empty cell.
                    strSetting = ""

            End Select

            Return strSetting

        End Function

#End Region

#Region "event"

        ''' <summary>フォームロード時リストビューと機能制限設定を表示する</summary>
        Private Sub FServerTemplateList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles MyBase.Load

            '/*リストビューの表示*/
            Call Me.DispListView()

            '/*機能制限設定の表示*/
            Call Me.DispCheckList()

        End Sub

        ''' <summary>キーイベントの設定</summary>
        Private Sub FServerTemplateList_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
            ' Alt+F4 clicks the close button, so the same close handling runs as for a mouse
            ' click.
            If e.Alt = True AndAlso e.KeyCode = Keys.F4 Then
                '/* Alt + F4キーでクローズ */
                btnClose_Acs.PerformClick()
            End If
        End Sub

#End Region

    End Class

End Namespace
