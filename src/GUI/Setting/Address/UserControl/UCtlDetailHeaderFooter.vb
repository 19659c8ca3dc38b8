' Provides a settings control where the user switches a header/footer option on or off and picks
' the ID of one registered header/footer entry. InitControl must run before SetData, because
' SetData builds the candidate list from the stored device data and the browse dialog uses the
' stored parameter data. SetData loads the check state and ID, fills an in-memory ListView with
' the enabled entries, and enables the browse button. The dialog's choice is written to the text
' box. Check changes and text changes both raise DataChanged. GetData, GetText and GetValue read
' the result back from the check box and the text box.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports pluginAction.CParameterInfo
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.DataObjectV511s

Namespace GUI.Setting.Address.UserControl
Partial Public Class UCtlDetailHeaderFooter

#Region " データ設定イベント "
    ''' ===========================================================================
    '''  <summary>データ設定イベント宣言</summary>
    ''' ---------------------------------------------------------------------------
    ''' <remarks></remarks>
    ''' ===========================================================================
    Public Event DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
#End Region

#Region " メンバー変数宣言 "
    ''' <summary>
    ''' SetData and the dialog result update this field. SetData also fills the text box with the
    ''' same value.
    ''' </summary>
    Private mySelectRegHeaderFooterID As String          '選択されているHeaderFooterID
    Private mySelectRegHeaderFooterName As String        '選択されているHeaderFooter名
    Private myDeviceInfo As CDevice                         'デバイス情報
    Private myParameterInfo As CParameterInfo               'パラメータ情報
    ''' <summary>
    ''' Built in memory rather than shown here. It is passed to the selection dialog, and its item
    ''' count decides whether the browse button can be enabled.
    ''' </summary>
    Private myRegHeaderFooterList As ListView               'HeaderFooterリスト
    Private myOriginalID As String                          '設定されているHeaderFooter番号
#End Region

#Region " コントロール初期化 "
    ''' ===========================================================================
    ''' <summary>コンストラクタ</summary>
    ''' ===========================================================================
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Runs after InitializeComponent, so the list and its columns exist before any SetData
        ' call.
        myInit()
    End Sub

    ''' ===========================================================================
    ''' <summary>初期化処理</summary>
    ''' ---------------------------------------------------------------------------
    ''' <remarks></remarks>
    ''' ===========================================================================
    Private Sub myInit()
        ' Starts blank so the browse dialog has an empty preselection until SetData supplies an
        ' ID.
        mySelectRegHeaderFooterID = ""
        mySelectRegHeaderFooterName = ""
        myRegHeaderFooterList = New ListView
        InitListView()
    End Sub


    ''' ===========================================================================
    '''  <summary>ListView用データ生成処理</summary>
    ''' ---------------------------------------------------------------------------
    ''' 
    '''  <remarks></remarks>
    ''' ===========================================================================
    Private Sub InitListView()
        With myRegHeaderFooterList
            ' Column 0 is a narrow selection column; items are added with empty text so their
            ' subitems line up as ID, name, header string and footer string.
            .Columns.Add(CResource.GetResource("ListColumn_Select", "", ""), 30, Windows.Forms.HorizontalAlignment.Left)           '選択
            .Columns.Add(CResource.GetResource("ListColumn_HeaderFooterID", "", ""), 60, Windows.Forms.HorizontalAlignment.Left)   'HeaderFooterID
            .Columns.Add(CResource.GetResource("ListColumn_HeaderFooterNumString", "", ""), 90, Windows.Forms.HorizontalAlignment.Left) 'HeaderFooter名
            .Columns.Add(CResource.GetResource("ListColumn_HeaderFooterHeadNumString", "", ""), 150, Windows.Forms.HorizontalAlignment.Left) 'ヘッダー文字列
            ' A width of -2 makes the ListView size this last column to fit its header text.
            .Columns.Add(CResource.GetResource("ListColumn_HeaderFooterFootNumString", "", ""), -2, Windows.Forms.HorizontalAlignment.Left) 'フッター文字列

        End With
    End Sub

    ''' ===========================================================================
    ''' <summary>
    ''' チェックボックスの文字列を設定・取得します。
    ''' </summary>
    ''' ===========================================================================
    Public Property CheckText() As String
        Get
            Return (Me.chkData_Acs.Text)
        End Get
        Set(ByVal Value As String)
            Me.chkData_Acs.Text = Value
        End Set
    End Property


    ''' ===========================================================================
    ''' <summary>
    ''' ラベルの文字列を設定・取得します。
    ''' </summary>
    ''' ===========================================================================
    Public Property LabelText() As String
        Get
            Return Me.lblTitleName_Acs.Text
        End Get
        Set(ByVal Value As String)
            Me.lblTitleName_Acs.Text = Value
        End Set
    End Property

    ''' ===========================================================================
    ''' <summary>
    ''' ヘルプの文字列を設定・取得します。
    ''' </summary>
    ''' ===========================================================================
    Public Property HelpText() As String
        Get
            Return Me.lblDetail.Text
        End Get
        Set(ByVal Value As String)
            Me.lblDetail.Text = Value
        End Set
    End Property


    ''' ===========================================================================
    ''' <summary>データを格納します</summary>
    ''' ---------------------------------------------------------------------------
    ''' <param name="_DoAutoSetting">[IN]チェックフラグ</param>
    ''' <param name="_Value">[IN]値(HeadeFooterリストのID部分)</param>
    ''' <remarks></remarks>
    ''' ===========================================================================
    Public Sub SetData(ByVal _DoAutoSetting As Boolean, ByVal _Value As String)
        ' If this changes the check state, CheckedChanged fires at once and evaluates the button
        ' state before the list below is rebuilt. It also raises DataChanged.
        chkData_Acs.Checked = _DoAutoSetting
        ' Assigning the text raises TextChanged, which also raises DataChanged, so loading data
        ' notifies listeners as if the user had edited it.
        txtRegestID.Text = _Value

        myOriginalID = _Value
        mySelectRegHeaderFooterID = _Value

        ' Rebuilt on every SetData so the list reflects the current device data before the button
        ' state is computed.
        CreateListView()
        ' Called again after CreateListView because the earlier CheckedChanged pass may have seen
        ' a stale or empty list.
        SetControlEnabled(_DoAutoSetting)
    End Sub

    ''' ===========================================================================
    ''' <summary>データを取得します</summary>
    ''' ---------------------------------------------------------------------------
    ''' <param name="_Checked">[OUT]チェックされたかの値(True/False)</param>
    ''' <param name="_Value">[OUT]値(HeadeFooterのID部分)</param>
    ''' <remarks>※チェックOFFの場合は値の取得は行わない</remarks>
    ''' ===========================================================================
    Public Sub GetData(ByRef _Checked As Boolean, ByRef _Value As String)
        ' The check state is always reported.
        _Checked = chkData_Acs.Checked
        ' When unchecked, _Value is not assigned, so the caller's variable keeps whatever it held
        ' before the call.
        If chkData_Acs.Checked = True Then
            _Value = txtRegestID.Text
        End If
    End Sub

    ''' ===========================================================================
    ''' <summary>
    '''   チェックボックス状態に応じた表示テキストを取得する
    ''' </summary>
    ''' <param name="_CheckedValue">
    '''   チェックされていない場合に返される文字列．
    ''' </param>
    ''' <returns>
    '''   チェックが有効なときは 「HeadeFooterのID部分」
    '''   無効なときは _CheckedValueパラメータの値．
    ''' </returns>
    ''' <remarks></remarks>
    ''' ===========================================================================
    Public Function GetText(ByVal _CheckedValue As String) As String
        ' Unchecked returns the caller's fallback string unchanged; checked returns the ID text,
        ' even if it is empty.
        If chkData_Acs.Checked = False Then
            Return (_CheckedValue)
        Else
            Return (txtRegestID.Text)
        End If
    End Function

    ''' ===========================================================================
    ''' <summary>
    ''' 文字列データを作成します。
    ''' </summary>
    ''' <param name="_Checked">チェックされたかの値(True/False)</param>
    ''' <param name="_Value">HeadeFooterのID部分</param>
    ''' <remarks></remarks>
    ''' ===========================================================================
    Public Function CreateValueList(ByVal _Checked As Boolean, ByVal _Value As String) As String
        ' Boolean-to-String conversion yields "False" when unchecked, so the value part is dropped
        ' entirely.
        If _Checked = False Then
            Return (_Checked)
        Else
            ' For example, checked with value "3" produces "True,3".
            Return (_Checked & ","c & _Value)
        End If
    End Function


    ''' ===========================================================================
    ''' <summary>
    ''' 値名称文字列を取得します。
    ''' </summary>
    ''' <remarks></remarks>
    ''' ===========================================================================
    Public Function GetValue() As String
        ' Serialises the control's current state, using the same format that CreateValueList
        ' produces for arbitrary inputs.
        Return CreateValueList(chkData_Acs.Checked, txtRegestID.Text)
    End Function

    ''' ===========================================================================
    ''' <summary>チェック状態が変わった際に発生するイベント処理</summary>
    ''' ---------------------------------------------------------------------------
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    ''' ===========================================================================
    Private Sub chkData_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkData_Acs.CheckedChanged
        ' Keeps the browse button in step with the check box before listeners are told about the
        ' change.
        SetControlEnabled(chkData_Acs.Checked)
        RaiseEvent DataChanged(Me, e)
    End Sub

    ''' ===========================================================================
    ''' <summary>コントロール初期設定処理</summary>
    ''' ---------------------------------------------------------------------------
    ''' <param name="_ParaInfo">パラメータ情報</param>
    ''' <remarks></remarks>
    ''' ===========================================================================
    Public Sub InitControl(ByRef objToolTip As ToolTip, ByVal _ParaInfo As CParameterInfo, ByVal _DeviceInfo As CDevice)
        myParameterInfo = _ParaInfo
        myDeviceInfo = _DeviceInfo

        ' Applies the shared check-box tooltip setup using the caller's ToolTip instance.
        Call CCheckBox.InitControl(Me.chkData_Acs, objToolTip)

        Dim devToolTip As String = CResource.GetResource("GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlHeaderFooter.btnBrowze_ToolTip", "", "")
        ' The item name is derived from the label's current text, so LabelText should be set
        ' before this call.
        Dim itemName As String = CTitle.GetItemName(lblTitleName_Acs.Text)

        ' Attaches the resource-based tooltip text, together with the item name, to the browse
        ' button.
        Call CTitle.DispToolTip(btnBrowze, objToolTip, devToolTip, itemName)

        ' Appends a colon only when the label does not already end with one, so "Name" becomes
        ' "Name:" and "Name:" is left as is.
        If Me.lblTitleName_Acs.Text.Substring(Me.lblTitleName_Acs.Text.Length - 1, 1) <> ":" Then
            Me.lblTitleName_Acs.Text = Me.lblTitleName_Acs.Text & ":"
        End If

    End Sub

    ''' ===========================================================================
    ''' <summary>参照ボタンクリック時処理</summary>
    ''' ---------------------------------------------------------------------------
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    ''' ===========================================================================
    Private Sub btnBrowze_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBrowze.Click
        ' The Using block disposes the dialog after it closes, whatever the result.
        Using dlg As New FSelectHeaderFooter(Me.ParentForm, myParameterInfo, myDeviceInfo, myRegHeaderFooterList, "TreeItem_BoxInfo")
        With dlg
            ' Preselects the ID most recently chosen or loaded, so the dialog opens on the current
            ' value.
            .SelectedID = mySelectRegHeaderFooterID
            If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' The selection is only taken on OK; any other result leaves both the field and
                ' the text box unchanged.
                mySelectRegHeaderFooterID = .SelectedID
                ' Writing to the text box triggers TextChanged, which raises DataChanged for the
                ' new selection.
                Call DispData()
            End If
        End With
        End Using
    End Sub

    ''' ===========================================================================
    ''' <summary>選択結果表示処理</summary>
    ''' ---------------------------------------------------------------------------
    ''' 
    ''' <remarks></remarks>
    ''' ===========================================================================
    Private Sub DispData()
        ' Only the ID is displayed; the text box is the value that GetData and GetValue read.
        txtRegestID.Text = mySelectRegHeaderFooterID
    End Sub

    ''' ===========================================================================
    ''' <summary>コントロール活性状態設定</summary>
    ''' ---------------------------------------------------------------------------
    ''' <param name="_Checked">チェック状態</param>
    ''' <remarks></remarks>
    ''' ===========================================================================
    Private Sub SetControlEnabled(ByVal _Checked As Boolean)
        ' The button needs both the check and at least one enabled entry. With an empty list it
        ' stays disabled even when checked.
        If _Checked = True AndAlso myRegHeaderFooterList.Items.Count > 0 Then
            btnBrowze.Enabled = True
        Else
            btnBrowze.Enabled = False
        End If
    End Sub

    ''' ===========================================================================
    ''' <summary>ListView作成処理</summary>
    ''' ---------------------------------------------------------------------------
    ''' 
    ''' <remarks></remarks>
    ''' ===========================================================================
    Private Sub CreateListView()
        Dim myListItem As ListViewItem
        Dim myRegHeaderFooterInfo As DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CHeaderFooterStamp

        With Me.myRegHeaderFooterList
            ' BeginUpdate and EndUpdate bracket the rebuild so the ListView does not repaint once
            ' per added item.
            Call .BeginUpdate()
            Call .Items.Clear()

            ' Clearing the sorter means items keep the order of the device's stamp list.
            .ListViewItemSorter = Nothing

            For Each myRegHeaderFooterInfo In Me.myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.HeaderFooterInf.HeaderFooterStampList
                ' Only entries whose Enable value equals "On" become candidates; every other value
                ' is skipped.
                If myRegHeaderFooterInfo.Enable = "On" Then
                    myListItem = .Items.Add("")
                    With myListItem
                        .SubItems.Add(myRegHeaderFooterInfo.HeaderFooterID)                 'HeaderFooterID
                        .SubItems.Add(myRegHeaderFooterInfo.HeaderFooterName)               'HeaderFooter名
                        .SubItems.Add(myRegHeaderFooterInfo.Header.StringCharacter)         'ヘッダー文字列
                        .SubItems.Add(myRegHeaderFooterInfo.Footer.StringCharacter)         'フッター文字列
                        ' The Tag holds the same ID as the first subitem, so a consumer can read
                        ' the ID without indexing subitems.
                        .Tag = myRegHeaderFooterInfo.HeaderFooterID
                    End With
                End If
            Next

            Call .EndUpdate()
        End With
    End Sub

    ''' <summary>
    ''' Fires for every text change, including those from SetData and the dialog result, not only
    ''' for typing.
    ''' </summary>
    Private Sub txtRegestID_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRegestID.TextChanged
        RaiseEvent DataChanged(Me, e)
    End Sub
#End Region

End Class
End Namespace
