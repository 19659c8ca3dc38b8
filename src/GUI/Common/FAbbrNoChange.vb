' Shows a dialog that lists the existing entries of an address-book collection and lets the user
' pick one, returning its number through ChangeNo. The constructor stores copies of the
' collection, device and edited entry, then myInit builds the message box, styles the form and
' fills the list view from those copies. On OK, the chosen entry's number is captured, then the
' entry being edited is checked for links from groups, program keys, TSI settings and fax
' forwarding. Any link prompts a Yes/No question before the dialog closes with OK, while Cancel
' closes without touching ChangeNo.
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address
Imports CAbbr = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CAbbr

Namespace GUI.Common
Public Class FAbbrNoChange
#Region "コンストラクタ"
    ''' <summary>
    ''' _AbbrList is the list the user picks from, editAbbr is the entry whose links are checked on
    ''' OK, and helpKeyWord is registered with the help provider for this form.
    ''' </summary>
    Public Sub New(ByVal _AbbrList As CAbbrCollection, ByVal editAbbr As CAbbr, ByVal _DeviceInfo As CDevice, ByVal _ParameterInfo As CParameterInfo, ByVal helpKeyWord As String)
        MyBase.New()

        '-------------------------------
        'このコール順序は変更しないこと
        InitializeComponent()

        ' HelpProvider1 exists only after InitializeComponent, so the keyword must be set after
        ' that call.
        Me.HelpProvider1.SetHelpKeyword(Me, helpKeyWord)

        '自動削除で使用が必要であれば、コール位置は最適化する
        myParameterInfo = _ParameterInfo
        ' The fields must be assigned before myInit, because myInit reads myParameterInfo for the
        ' message box title and dispListView walks myAbbrList; the list, device and edited entry
        ' are held as returned by Copy, while the parameter info is kept as passed.
        myAbbrList = _AbbrList.Copy
        myDeviceInfo = _DeviceInfo.Copy
        myEditAbbr = editAbbr.Copy
        myInit()
        '-------------------------------
    End Sub
#End Region

#Region "初期処理"
    Private Sub myInit()
        myMessageBox = New CMessageBox(myParameterInfo.MessageBoxTitle)

        '------------------------------------
        'フォームコントロールのスタイル初期化
        '------------------------------------
        CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_480_360, _
                                  btnOK, btnCancel, Nothing, Me.ToolTip1, Me.HelpProvider1, myParameterInfo.HelpFolderPath, True, False, True)

        ' Columns are built before rows, since dispListView adds one sub-item per visible column.
        initList()

        dispListView()

    End Sub
#End Region

#Region "イベント（リスト）リストビュー初期化"
    Private Sub initList()
        CFormUtility.SetListViewStyle(lstAbbrNo, Nothing, Me.ctlIconList.Items, False)
        Utility.CAbbr.ResetListColumns(myParameterInfo.AbbrListColumn, lstAbbrNo)
    End Sub
#End Region

#Region "イベント（リスト）リストビュー表示"
    Private Sub dispListView()
        Dim lvOneLine As ListViewItem
        Dim i As Int32
        Dim objAbbr As CAbbr

        Me.Cursor = Cursors.WaitCursor

        Try
            With Me.lstAbbrNo
                .BeginUpdate()

                '-----------------------------
                '宛先リスト
                .Items.Clear()
                .ListViewItemSorter = Nothing

                ' Entries whose EditFlag is anything but Exist are not shown, so new or deleted
                ' entries in the copied collection cannot be picked.
                For Each objAbbr In Me.myAbbrList

                    '既存データでない場合、スキップする
                    If objAbbr.EditFlag <> CEnumDefine.EEditFlag.Exist Then
                        Continue For
                    End If

                    '----------------------------
                    '一覧に登録データを表示する
                    lvOneLine = .Items.Add(Me.GetItemData(objAbbr, CEnumDeviceKey.ListColumnItemNo.ctAbbrEditFlag), UCtlIconListAddress.GetImageIndex(objAbbr))
                    With lvOneLine
                        For i = 1 To myParameterInfo.AbbrListColumn.Count - 1
                            If myParameterInfo.AbbrListColumn(i).ColumnVisible Then
                                ' Hidden columns get no sub-item, so sub-items line up with the
                                ' visible columns only.
                                .SubItems.Add(Me.GetItemData(objAbbr, myParameterInfo.AbbrListColumn(i).ItemNo))
                            End If
                        Next
                        ' The row maps back to the collection by number: an entry with AbbrNo "5"
                        ' gets Tag 4, and btnOK_Click passes 4 to GetAbbr, so this relies on entry
                        ' n sitting at index n - 1.
                        .Tag = CInt(objAbbr.AbbrNo) - 1                 'Tagはコレクションのインデックス
                    End With

                Next

                .EndUpdate()

                '-----------------------------
                If .Items.Count > 0 _
                    AndAlso .SelectedItems.Count = 0 Then
                    ' The list was just cleared, so when any row exists the first one becomes
                    ' selected and OK works without a click.
                    .Items(0).Selected = True
                End If
            End With
        Catch ex As Exception

        Finally
            lvOneLine = Nothing
            ' The wait cursor set above is restored here whether or not filling the list threw.
            Me.Cursor = Cursors.Default
        End Try

    End Sub
#End Region

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' btnOK sets no DialogResult of its own, so a path that leaves without setting OK keeps
        ' the dialog open.
        Select Case lstAbbrNo.SelectedItems.Count
            Case 0 'チェックなしの場合

                '対象項目がないときメッセージ指示
                myMessageBox.ShowErrorMsg("Error_NoSelectItem", "")

            Case 1 'チェックが1つの場合
                Dim abbr As CAbbr
                Try

                    'チェックされたline取得
                    Dim idx As Integer = Convert.ToInt32(lstAbbrNo.SelectedItems(0).Tag)
                    ' ChangeNo takes the number of the picked entry, while the link checks below
                    ' look at myEditAbbr, the entry passed in as editAbbr.
                    abbr = GetAbbr(idx).Copy
                    ChangeNo = abbr.AbbrNo

                Catch ex As Exception
                    abbr = Nothing
                End Try

                'グループに登録されているかチェックする
                Dim intIdx As Integer = 0
                Dim strMsg As String = ""
                Dim bolGroup As Boolean = False
                Dim bolProgramKey As Boolean = False
                Dim bolTsi As Boolean = False
                Dim bolFowarding As Boolean = False

                Dim bResult As Boolean = False
                With myEditAbbr
                    '
                    bolGroup = Utility.CGroupAbbr.IsFoundLinkAbbrData(myDeviceInfo.DeviceData.Address.GroupAbbrCollection, .AbbrNo)
                    bolProgramKey = Utility.CProgramKey.IsFoundLinkAbbrData(myDeviceInfo.DeviceData.Address.ProgramKeyCollection, .AbbrNo, myDeviceInfo.DeviceData.Address.GroupAbbrCollection)
                End With


                'TSIリンク確認
                If myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.Enable.ToUpper.Equals("TRUE") = True Then
                    For Each tsi As CTsiSetting In myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList
                        ' An entry of box send-mode is matched by its box ID against
                        ' box-destination TSI entries, any other entry by its number against
                        ' number-destination TSI entries; the first match ends the loop.
                        If Me.myEditAbbr.IsSendModeTypeBox = False Then
                            If tsi.IsDestinationAbbr Then
                                If tsi.AbbrNo.Equals(Me.myEditAbbr.AbbrNo) Then
                                    bolTsi = True
                                    Exit For
                                End If
                            End If
                        Else
                            If tsi.IsDestinationBox AndAlso tsi.BoxNo.Equals(Me.myEditAbbr.SendConfiguration.AddressInfo.BoxMode.BoxID) Then
                                bolTsi = True
                                Exit For
                            End If
                        End If
                    Next
                End If

                'FWDリンク確認
                With myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding
                    ' Forwarding counts as a link only when a condition is set and is not "None",
                    ' the target kind is "Abbr" and the target number equals the edited entry's
                    ' number.
                    If IsNothing(.Condition) = False AndAlso .Condition.Equals("None") = False AndAlso .Kind.Equals("Abbr") AndAlso .TargetNo.Equals(Me.myEditAbbr.AbbrNo) Then
                        bolFowarding = True
                    End If
                End With

                strMsg = ""
                If bolGroup OrElse bolProgramKey OrElse bolTsi OrElse bolFowarding Then
                    ' The message starts with a general heading and gets one extra line per kind
                    ' of link found, e.g. group and TSI links give the heading, a blank line, then
                    ' two lines.
                    strMsg = (CResource.GetResource("Message_LinkedAbbr", "", "") & vbNewLine)

                    'グループリンク
                    If bolGroup Then
                        strMsg &= vbNewLine & CResource.GetResource("SendMode_GroupAbbr", "", "")
                    End If

                    'プログラムキーリンク
                    If bolProgramKey Then
                        strMsg &= vbNewLine & CResource.GetResource("TreeItem_ProgramKeySetting", "", "")
                    End If

                    'TSIリンク
                    If bolTsi Then
                        strMsg &= vbNewLine & CResource.GetResource("LinkAbbrTsi", "", "")
                    End If

                    'FWDリンク確認
                    If bolFowarding Then
                        strMsg &= vbNewLine & CResource.GetResource("LinkAbbrForwarding", "", "")
                    End If


                    If Me.myMessageBox.ShowYesNoMsgNatural(strMsg) = Windows.Forms.DialogResult.No Then
                        ' Answering No returns without a DialogResult, so the dialog stays open,
                        ' though ChangeNo already holds the picked number.
                        Exit Sub
                    End If
                End If

                '確定する
                Me.DialogResult = Windows.Forms.DialogResult.OK

        End Select
    End Sub

#Region "プロパティ(ChangeNo)"

    ''' <summary>
    ''' Stays the initial empty string until OK is clicked with one row selected; callers read it
    ''' after the dialog returns OK.
    ''' </summary>
    Public Property ChangeNo() As String
        Get
            Return myChangeNo
        End Get
        Set(ByVal Value As String)
            myChangeNo = Value
        End Set
    End Property

#End Region

#Region "イベント（閉じる）キャンセル押下"
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
#End Region

#Region "メソッド（リストビューアイテムデータ取得処理）"
    ''' <summary>
    ''' Maps a column item number to the text for one entry; unknown column numbers give an empty
    ''' string.
    ''' </summary>
    Private Function GetItemData(ByVal objAbbr As CAbbr, _
                                ByVal intItemNo As Integer) As String

        Select Case intItemNo

            Case CEnumDeviceKey.ListColumnItemNo.ctAbbrEditFlag                 '宛先内容
                Return myParameterInfo.GetStatusMessage(objAbbr.EditFlag)

            Case CEnumDeviceKey.ListColumnItemNo.ctAbbrNo
                Return objAbbr.DispAbbrNo                                       '宛先番号（正式な表示）

            Case CEnumDeviceKey.ListColumnItemNo.ctAbbrName                     '名称
                Return objAbbr.Name

            Case CEnumDeviceKey.ListColumnItemNo.ctAbbrSendMode                 '宛先種別
                Return myParameterInfo.GetSendModeNameSpeedDial(objAbbr.SendConfiguration.AddressInfo.SendMode)

            Case CEnumDeviceKey.ListColumnItemNo.ctAbbrPhoneNumber              '宛先
                'アドレス先頭
                Return myParameterInfo.GetAddressPhone(objAbbr.SendConfiguration.AddressInfo, Nothing, Nothing)

            Case CEnumDeviceKey.ListColumnItemNo.ctAbbrWellUse                  'よく使う
                Return myParameterInfo.GetWellUse(CBool(objAbbr.WellUse))

            Case CEnumDeviceKey.ListColumnItemNo.ctAbbrSearchKey                '検索
                ' The search key is shown only for entries that IsExist reports as existing,
                ' otherwise the cell is blank.
                If objAbbr.IsExist() Then
                    Return myParameterInfo.GetSearchKey(objAbbr.SearchKey)
                Else
                    Return ""
                End If

            Case Else
                Return ""

        End Select

    End Function

#End Region

#Region "メソッド（アイテムフォーマット処理）"

    ''' <summary>
    ''' Indexes the dialog's copy of the list, so a value set here never reaches the caller's
    ''' collection.
    ''' </summary>
    Private Property GetAbbr(ByVal intObjectIndex As Int32) As CAbbr
        Get
            Return myAbbrList.Item(intObjectIndex)
        End Get
        Set(ByVal Value As CAbbr)
            myAbbrList.Item(intObjectIndex) = Value
        End Set
    End Property

#End Region

#Region "ヘルププロバイダ"

    Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
        ' Opens help through HelpProvider1, whose keyword the constructor set.
        CFormUtility.DoShowHelp(Me, Me.HelpProvider1)
    End Sub

#End Region

#Region "メンバー領域"
    Private myParameterInfo As CParameterInfo
    Private myAbbrList As CAbbrCollection
    ''' <summary>
    ''' Starts empty so ChangeNo returns "" rather than Nothing when no pick was made.
    ''' </summary>
    Private myChangeNo As String = ""
    Private myMessageBox As CMessageBox
    ''' <summary>
    ''' The entry whose links decide whether the Yes/No prompt appears on OK.
    ''' </summary>
    Private myEditAbbr As CAbbr
    Private myDeviceInfo As CDevice
#End Region

End Class
End Namespace
