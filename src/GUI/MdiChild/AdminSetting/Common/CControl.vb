Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.ErrorList
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.Process
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.Process.Network
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.Process.PowerManage
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.Process.Fax

Namespace GUI.MdiChild.AdminSetting.Common

    ''' <summary>
    ''' Routes each per-setting operation of the administrator-settings screen to the handler for
    ''' that setting's category. GetTreeType picks the category. The list view, the edit-control
    ''' panel and the baseline settings are held by reference and are never replaced after
    ''' construction.
    ''' </summary>
    Public Class CControl

#Region "Declare"
        'デバイスの設定リストコントロール
        Private mySettingList As ListView
        'デバイスの設定コントロール
        Private myControl As Control
        'オリジナルのデバイス設定
        Private myOriginalDeviceAdminSetting As CDeviceAdminSetting
        '選択インデックス
        Private mySelectedIndex As Integer
        'パラメーター情報
        Private myParameterInfo As CParameterInfo
        'LDAPインデックス
        Private myLdapIndex As Integer
#End Region

#Region "Constractor"

        '-------------------------------------------------------------------------------
        '　機能：デフォルトコンストラクター
        '　備考：なし
        '　引数：[objControl]デバイスの設定コントロール
        '　　　：[objBaseDevice]データ操作クラス
        '　　　：[objSettingList]デバイスの設定リストコントロール
        '　　　：[intLdapIndex]LDAPインデックス
        '　戻値：なし
        '-------------------------------------------------------------------------------
        Public Sub New(ByVal objControl As Control, _
                       ByVal objOriginalDeviceAdminSetting As CDeviceAdminSetting, _
                       ByVal objSettingList As ListView, _
                       ByVal objParameterInfo As CParameterInfo, _
                       Optional ByVal intLdapIndex As Integer = -1)

            ' References are stored, not copied. Keep intLdapIndex at -1 unless the list shows
            ' LDAP server settings, which need 0 to 4 (see GetTreeType).
            myControl = objControl
            ' Because only the reference is kept, any later change the caller makes to this object
            ' also moves the baseline that GetEditMode compares against, since every
            ' GetDefaultData case reads from it.
            myOriginalDeviceAdminSetting = objOriginalDeviceAdminSetting
            ' None of the list methods checks this for Nothing. InitListView must run on it before
            ' rows are added, because each row's four values rely on the four columns it creates.
            mySettingList = objSettingList
            ' CreateViewSubItem and ReviewSubItem take the error list from this object, and
            ' GetEditMode takes its status texts from it. DataChengedProcess and InitControl take
            ' a parameter object as an argument and do not read this field.
            myParameterInfo = objParameterInfo
            ' Every instance method that resolves a category passes this value to GetTreeType. One
            ' instance therefore routes each LDAP server setting to one fixed server category for
            ' its whole life.
            myLdapIndex = intLdapIndex

        End Sub

#End Region
#Region "Public Method"

        '-------------------------------------------------------------------------------
        '　機能：ListViewを初期化する
        '　備考：なし
        '　引数：[intScrollBarWidth]スクロールバーの幅
        '　戻値：なし
        '-------------------------------------------------------------------------------
        Public Sub InitListView(ByVal intScrollBarWidth As Integer, Optional ByVal blnReadOnly As Boolean = False)

            Dim dblWidth As Double = mySettingList.Width - intScrollBarWidth
            Dim intColumStatus As Integer
            Dim intColumItem As Integer
            Dim intColumValue As Integer
            Dim intColumResult As Integer

            '幅を設定
            If Not blnReadOnly Then
                ' Editable layout: Status, Item, Value and Result columns of 75, 120, 200 and 350
                ' pixels, 745 pixels in all.
                intColumStatus = 75
                intColumItem = 120
                intColumValue = 200
                ' The Result column receives the message that GetEditMode builds from an error's
                ' resource text plus any error data.
                intColumResult = 350
            Else
                ' Read-only layout: 200 plus 545 gives the same 745 pixels as the editable layout.
                ' The Status and Result columns are still added, with zero width, so the rows'
                ' name and value stay under the Item and Value columns.
                intColumStatus = 0
                ' In this layout the item name and the value text, SubItems 1 and 2, share all of
                ' the visible width.
                intColumItem = 200
                intColumValue = 545
                intColumResult = 0
            End If

            'ListViewの初期化
            With mySettingList
                ' BeginUpdate and EndUpdate stop the list from redrawing until all properties and
                ' columns are set.
                .BeginUpdate()
                ' Columns and sub-items are only shown in Details view.
                .View = View.Details
                ' Single selection keeps SelectedIndices(0) in BeginUpdateListView the only
                ' selected row.
                .MultiSelect = False
                .GridLines = True
                .CheckBoxes = False
                ' The selected row stays highlighted while focus is in the edit controls.
                .HideSelection = False
                ' Headers that cannot be clicked raise no ColumnClick, so clicking a header cannot
                ' reorder the rows through a sort handler.
                .HeaderStyle = ColumnHeaderStyle.Nonclickable
                ' Clicking in any column selects the whole row, and this includes the zero-width
                ' columns of the read-only layout.
                .FullRowSelect = True
                ' Rows are selected only by click or keyboard, not by pointing at them, so the
                ' selection that BeginUpdateListView saves changes only through those.
                .HoverSelection = False
                ' Columns are added in the order Status, Item, Value, Result, as rows carry their
                ' four values in that order.
                .Columns.Add(CResource.GetResource("ColumnName_Status", "", ""), intColumStatus, HorizontalAlignment.Left)
                ' Header texts come from the resource table by key, with the same two empty extra
                ' arguments used in every GetResource call in this class.
                .Columns.Add(CResource.GetResource("ColumnName_Item", "", ""), intColumItem, HorizontalAlignment.Left)
                .Columns.Add(CResource.GetResource("ColumnName_Value", "", ""), intColumValue, HorizontalAlignment.Left)
                .Columns.Add(CResource.GetResource("ColumnName_Result", "", ""), intColumResult, HorizontalAlignment.Left)
                ' Columns are only added here and never cleared, so a second call on the same list
                ' would append four more columns after these.
                .EndUpdate()
            End With

        End Sub

        '-------------------------------------------------------------------------------
        '　機能：ListView全体の再描画を開始する
        '　備考：なし
        '　引数：なし
        '　戻値：なし
        '-------------------------------------------------------------------------------
        Public Sub BeginUpdateListView()

            ' If no row is selected, index 0 is remembered, so EndUpdateListView selects the first
            ' row. The index is read before Clear because Clear empties SelectedIndices.
            mySelectedIndex = 0
            If mySettingList.SelectedItems.Count > 0 Then
                ' The saved value is a row position, not a setting type. If the rows come back in
                ' another order, EndUpdateListView selects whatever row then sits at that
                ' position.
                mySelectedIndex = mySettingList.SelectedIndices(0)
            End If

            ' Only the rows are removed, and the columns stay. The index array that
            ' CreateViewSubItem extends is not reset here, so positions keep counting up unless
            ' the caller passes a new, empty array.
            mySettingList.Items.Clear()

        End Sub

        '-------------------------------------------------------------------------------
        '　機能：ListView全体の再描画を終了する
        '　備考：なし
        '　引数：なし
        '　戻値：なし
        '-------------------------------------------------------------------------------
        Public Sub EndUpdateListView()

            ' This must follow BeginUpdateListView and the re-adding of the items. The list needs
            ' more items than the remembered index. If it has fewer, or none at all,
            ' Items(mySelectedIndex) throws ArgumentOutOfRangeException.
            mySettingList.Items(mySelectedIndex).Selected = True

        End Sub

        '-------------------------------------------------------------------------------
        '　機能：ListView上の対象のアイテムを再描画する
        '　備考：なし
        '　引数：[strNameResource]内容のリソース
        '　　　：[enmType]設定のタイプ
        '　　　：[intListIndex]設定の一覧
        '　戻値：なし
        '-------------------------------------------------------------------------------
        Public Sub CreateViewSubItem(ByVal strNameResource As String, ByVal enmType As CConst.TypeAdminSetting, ByRef intListIndex() As CConst.TypeAdminSetting)

            ' GetEditMode fills this through its ByRef parameter, but this method neither returns
            ' nor keeps it. Combined flags come from ReviewSubItem.
            Dim enmEditFlag As CEnumDefine.EEditFlag
            Dim intTagIndex As Integer
            Dim strTransitionResult As String
            ' The name comes from the resource table. strNameResource is a resource key, not
            ' display text.
            Dim strName As String = CResource.GetResource(strNameResource, "", "")
            ' This is computed before the row exists. It is the handler's display text, which may
            ' differ from the comparison data that GetEditMode reads through GetDisplayData.
            Dim strDisplayValue As String = GetDisplayValue(enmType)
            ' GetEditMode fills this through its ByRef parameter. If GetEditMode swallows an
            ' exception, it stays empty and the Result cell is blank.
            Dim strResultMessage As String = ""

            'ListView上の変更アイテムの状態を更新する
            With mySettingList.Items.Add(GetEditMode(enmType, myParameterInfo.AdminErrorList, strResultMessage, enmEditFlag, myLdapIndex))
                ' These become SubItems 1, 2 and 3, after the status at 0, in the column order
                ' that InitListView set.
                .SubItems.AddRange(New String() {strName, strDisplayValue, strResultMessage})
                ' ReviewSubItem reads the setting type back from this Tag. Without it, rows could
                ' not be refreshed.
                .Tag = enmType
            End With

            'インデックスを設定
            If intListIndex Is Nothing Then
                ' Visual Basic allows ReDim Preserve on a Nothing array and creates a new one, so
                ' this case needs no separate allocation below.
                intTagIndex = 0
            Else
                ' The new entry goes one past the current upper bound. For example, an array
                ' holding 3 entries (UBound 2) gives index 3 and grows to 4 entries. A Nothing
                ' array starts at index 0.
                intTagIndex = UBound(intListIndex) + 1
            End If
            ' The control's Tag stores, as a string, the position of this setting in intListIndex,
            ' so the control can be mapped back to its setting. GetControl returns Nothing for a
            ' setting without a category case, and setting Tag would then throw
            ' NullReferenceException.
            With GetControl(enmType)
                ' If a later call reaches the same control, this Tag is overwritten and only the
                ' later position remains.
                .Tag = intTagIndex.ToString
            End With
            ' intListIndex is ByRef, so the caller's array grows by one on each call. Its order
            ' follows the order of the calls.
            ReDim Preserve intListIndex(intTagIndex)
            ' For example, three calls with types A, B and C leave the array as {A, B, C}, and C's
            ' control holds "2". The array entry at a control's Tag therefore gives back its
            ' setting.
            intListIndex(intTagIndex) = enmType

        End Sub

        '-------------------------------------------------------------------------------
        '　機能：ListView上の全てのアイテムを再描画する
        '　備考：なし
        '　引数：[intIndex]インデックス
        '　戻値：なし
        '-------------------------------------------------------------------------------
        Public Function ReviewSubItem(Optional ByVal intIndex As Integer = -1) As CEnumDefine.EEditFlag

            ' Each non-exception path of GetEditMode sets this to Original, Modify or NG before
            ' the merge below reads it.
            Dim enmEditFlag As CEnumDefine.EEditFlag
            Dim enmAllEditFlag As CEnumDefine.EEditFlag = CEnumDefine.EEditFlag.Original
            Dim enmType As CConst.TypeAdminSetting
            Dim strResultMessage As String = ""
            Dim objListViewItem As ListViewItem

            'ListView上のアイテムを更新する
            For Each objListViewItem In mySettingList.Items
                ' Every row is refreshed on each call. The loop never stops early, even after an
                ' NG row, so all Status, Value and Result cells stay current.
                With objListViewItem
                    ' The Tag holds the setting type stored by CreateViewSubItem. Rows added any
                    ' other way have no such Tag.
                    enmType = .Tag
                    ' SubItems(0) is the row's own text, that is, the Status column. The name in
                    ' SubItems(1) is set once at creation and never refreshed.
                    .SubItems(0).Text = GetEditMode(enmType, myParameterInfo.AdminErrorList, strResultMessage, enmEditFlag, myLdapIndex)
                    ' The value text is read from the controls again, so an edit shows in the
                    ' Value column only when ReviewSubItem runs.
                    .SubItems(2).Text = GetDisplayValue(enmType)
                    ' This is empty for Original and Modify rows and holds the error text for NG
                    ' rows, as GetEditMode sets it.
                    .SubItems(3).Text = strResultMessage
                    ' A row is greyed when its edit control is disabled, so the row and its
                    ' control look alike. GetControl must return a control here, or Enabled
                    ' throws.
                    If GetControl(enmType).Enabled = True Then
                        ' System colours follow the Windows colour scheme. Only the text colour
                        ' changes, and a greyed row can still be selected.
                        .ForeColor = System.Drawing.SystemColors.WindowText
                    Else
                        .ForeColor = System.Drawing.SystemColors.ControlDark
                    End If
                    ' The overall flag keeps the strongest state seen, in the order NG, then
                    ' Modify, then Original. Once it is Modify, Original rows leave it alone and
                    ' only an NG row replaces it. Once it is NG, it stays NG. For example, rows
                    ' Original, Modify, Original, NG give NG, and rows Original, Modify, Original
                    ' give Modify. An empty list gives Original.
                    If enmAllEditFlag = CEnumDefine.EEditFlag.Original Then
                        ' For example, with rows NG then Modify, the first row sets NG. The second
                        ' row is ignored, because only NG can replace a total that is no longer
                        ' Original, and NG is returned.
                        enmAllEditFlag = enmEditFlag
                    ElseIf enmEditFlag = CEnumDefine.EEditFlag.NG AndAlso enmAllEditFlag <> CEnumDefine.EEditFlag.NG Then
                        enmAllEditFlag = enmEditFlag
                    End If

                End With
            Next objListViewItem

            ' Only the combined flag leaves the method, and the per-row flags are not stored
            ' anywhere.
            Return enmAllEditFlag

        End Function

        '-------------------------------------------------------------------------------
        '　機能：許容範囲項目かどうか返す
        '　備考：なし
        '　引数：[enmType]設定のタイプ
        '　　　：[objErrorList]エラーリスト
        '　　　：[strResultMessage]結果の文字列
        '　　　：[enmTreeEditFlag]設定のEDITフラグ
        '　　　：[intLdapIndex]LDAPインデックス
        '　戻値：なし
        '-------------------------------------------------------------------------------
        Public Function GetEditMode(ByVal enmType As CConst.TypeAdminSetting, _
                                    ByVal objErrorList As CErrorItemCollection, _
                                    ByRef strResultMessage As String, _
                                    ByRef enmTreeEditFlag As CEnumDefine.EEditFlag, _
                                    ByVal intLdapIndex As Integer) As String

            ' These are read only in the NG branch, after IsFoundError reports an error for this
            ' setting.
            Dim strErrorCode As String = ""
            Dim strErrorData As String = ""

            ' The Try covers the error lookup, both value dispatches and the status lookups. An
            ' exception from any category handler therefore ends as an empty status instead of
            ' reaching the caller.
            Try
                ' The error check comes first, so a setting with a validation error shows NG even
                ' when its value equals the baseline. The LDAP index argument narrows the error
                ' lookup to one server. The change check below uses this instance's myLdapIndex,
                ' not the argument.
                If objErrorList.IsFoundError(enmType, strErrorCode, strErrorData, intLdapIndex) = False Then
                    ' Both values come from dispatchers that choose the handler through
                    ' GetTreeType with myLdapIndex. If neither dispatcher has a case for the
                    ' category, both return "" and the setting counts as unchanged.
                    Dim strDisplayData As String = GetDisplayData(enmType)     '現在の設定値を取得
                    Dim strDefault As String = GetDefaultData(enmType)      '初期値を取得（Local変更時）
                    ' Modify means the current value, read from the edit controls, differs as a
                    ' string from the baseline. The baseline is derived from the original settings
                    ' given to the constructor. Equal strings clear both the status text and the
                    ' result message.
                    If strDisplayData <> strDefault Then
                        enmTreeEditFlag = CEnumDefine.EEditFlag.Modify
                        strResultMessage = ""
                        ' The wording for Modify, and for NG below, is supplied by
                        ' myParameterInfo's GetStatusMessage, not by a resource key in this class.
                        Return myParameterInfo.GetStatusMessage(CEnumDefine.EEditFlag.Modify) '"変更"
                    Else
                        enmTreeEditFlag = CEnumDefine.EEditFlag.Original
                        strResultMessage = ""
                        ' An unchanged row shows an empty Status cell rather than a text for
                        ' Original.
                        Return ""
                    End If
                Else
                    enmTreeEditFlag = CEnumDefine.EEditFlag.NG
                    ' The result message is the resource text for the error code. When the error
                    ' carries extra data, a single space and that data follow. For example, code
                    ' text "X" with data "Y" gives "X Y".
                    strResultMessage = CResource.GetResource(strErrorCode, "", "")
                    ' With no error data, no space is added, so the message ends with the resource
                    ' text itself.
                    If strErrorData <> "" Then
                        strResultMessage &= Space(1) & strErrorData
                    End If
                    ' An error outranks any edit, since this branch never compares the current
                    ' value with the baseline.
                    Return myParameterInfo.GetStatusMessage(CEnumDefine.EEditFlag.NG) '"×"
                End If
            Catch

            End Try
            ' Any exception inside the check is swallowed and an empty status is returned. The
            ' ByRef message and flag then keep whatever values the caller passed in.
            Return ""

        End Function

        '-------------------------------------------------------------------------------
        '　機能：デバイスからデータを取得する
        '　備考：なし
        '　引数：[enmType]設定のタイプ
        '　戻値：なし
        '-------------------------------------------------------------------------------
        Private Function GetDisplayData(ByVal enmType As CConst.TypeAdminSetting) As String

            'LayerTypeを取得
            Dim enmTreeType As CCtrPh10PluginTypes.FunctionTreeNodeType = GetTreeType(enmType, myLdapIndex)
            ' This stays "" when no case matches the category, and GetEditMode then compares ""
            ' like any other value.
            Dim strValue As String = ""

            ' This value is the one compared with the baseline in GetEditMode. The Value column
            ' shows GetDisplayValue instead.
            Select Case enmTreeType

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminRootType
                    ' Each read handler takes the edit-control panel and the setting type. The
                    ' baseline object is not passed, so this value reflects only what the controls
                    ' hold.
                    strValue = CAdminSetting.GetDisplayData(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminOnLineSupportType
                    strValue = COnlineSupportSetting.GetDisplayData(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminScanType
                    strValue = CScannerSetting.GetDisplayData(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminBoxSettingType
                    strValue = CBoxSetting.GetDisplayData(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminFaxRootType
                    strValue = CFaxSetting.GetDisplayData(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminFaxMultiLineType
                    strValue = CMultiLineSetting.GetDisplayData(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSecurityRootType
                    strValue = CSecurityInfo.GetDisplayData(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminPowerManageRootType
                    strValue = CPawerManageInfo.GetDisplayData(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSleepSettingType
                    strValue = CSleepSetting.GetDisplayData(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminWeeklySettingType
                    strValue = CWeeklyTimerSetting.GetDisplayData(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminOperatingDaySettingType
                    strValue = Process.PowerManage.CRunSetting.GetDisplayData(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminNetworkRootType
                    strValue = CNetworkInfo.GetDisplayData(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminDnsType
                    strValue = CDnsSetting.GetDisplayData(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminRawType
                    strValue = CRawSetting.GetDisplayData(myControl, enmType)

                ' No handler is called for the IP filtering root, so its current value is always
                ' "". GetEditMode compares that empty string with the baseline from
                ' CIPFilteringInfo.GetDefaultData.
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpFilterRootType
                    '戻り値なし
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpFilterAdmissionType
                    strValue = Process.Network.IPFiltering.CAdmission.GetDisplayData(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpFilterRejectionType
                    strValue = Process.Network.IPFiltering.CRejection.GetDisplayData(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminNetWareType
                    strValue = CNetwereSetting.GetDisplayData(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIppType
                    strValue = CIppSetting.GetDisplayData(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminFtpType
                    strValue = CFtpSetting.GetDisplayData(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSnmpType
                    strValue = CSnmpSetting.GetDisplayData(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSmbType
                    strValue = CSmbSetting.GetDisplayData(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminAppleTalkType
                    strValue = CAppleTalkSetting.GetDisplayData(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminBonjourType
                    strValue = CBonjourSetting.GetDisplayData(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapType
                    strValue = CLdapSetting.GetDisplayData(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer1Type, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer2Type, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer3Type, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer4Type, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer5Type
                    ' The current value is read from the panel with no server index, while
                    ' GetDefaultData picks the baseline by server index. Both sides must describe
                    ' the same server for the comparison to hold.
                    strValue = LDAP.CServerSetting.GetDisplayData(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminEMailSmtpType
                    strValue = CEmailSmtpSetting.GetDisplayData(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminEMailPopType
                    strValue = CEmailPopSetting.GetDisplayData(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminTcpSocketType
                    strValue = CTcpSocketSetting.GetDisplayData(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminTimeCompensationType
                    strValue = CTimeCompensationSetting.GetDisplayData(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminReferenceGroupSettingType
                    strValue = CReferGroupSetting.GetDisplayData(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminNetworkFaxSettingType
                    strValue = CNetworkFaxSetting.GetDisplayData(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSmimeSettingType
                    strValue = CSmimeSetting.GetDisplayData(myControl, enmType)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminEmailSmtpSettingType
                    strValue = CMailReseiveSmtpSetting.GetDisplayData(myControl, enmType)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpV6AddressSettingType
                    strValue = CIpV6AddressSetting.GetDisplayData(myControl, enmType)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpSecSettingType
                    strValue = CIpSecSetting.GetDisplayData(myControl, enmType)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminWebDavServerSettingType
                    strValue = CWebDavServerSetting.GetDisplayData(myControl, enmType)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminWebDavSettingType
                    strValue = CWebDavSetting.GetDisplayData(myControl, enmType)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminWebServiceSettingType
                    strValue = CWebServiceSetting.GetDisplayData(myControl, enmType)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminPrintServiceSettingType
                    strValue = CPrintServiceSetting.GetDisplayData(myControl, enmType)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminScanServiceSettingType
                    strValue = CScanServiceSetting.GetDisplayData(myControl, enmType)

            End Select

            Return strValue

        End Function

        '-------------------------------------------------------------------------------
        '　機能：初期値を取得する
        '　備考：なし
        '　引数：[enmType]設定のタイプ
        '　戻値：なし
        '-------------------------------------------------------------------------------
        Private Function GetDefaultData(ByVal enmType As CConst.TypeAdminSetting) As String

            'LayerTypeを取得
            Dim enmTreeType As CCtrPh10PluginTypes.FunctionTreeNodeType = GetTreeType(enmType, myLdapIndex)
            Dim strValue As String = ""
            ' The baseline comes from the original settings given to the constructor. A setting
            ' counts as modified when its current value no longer matches this result.
            Select Case enmTreeType

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminRootType
                    ' Baseline handlers take the original settings first, then the setting type
                    ' and the panel. This is the reverse of the read handlers, which take the
                    ' panel first.
                    strValue = CAdminSetting.GetDefaultData(myOriginalDeviceAdminSetting, enmType, myControl)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminOnLineSupportType
                    strValue = COnlineSupportSetting.GetDefaultData(myOriginalDeviceAdminSetting, enmType, myControl)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminScanType
                    strValue = CScannerSetting.GetDefaultData(myOriginalDeviceAdminSetting, enmType, myControl)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminBoxSettingType
                    strValue = CBoxSetting.GetDefaultData(myOriginalDeviceAdminSetting, enmType, myControl)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminFaxRootType
                    strValue = CFaxSetting.GetDefaultData(myOriginalDeviceAdminSetting, enmType, myControl)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminFaxMultiLineType
                    strValue = CMultiLineSetting.GetDefaultData(myOriginalDeviceAdminSetting, enmType, myControl)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSecurityRootType
                    strValue = CSecurityInfo.GetDefaultData(myOriginalDeviceAdminSetting, enmType, myControl)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminPowerManageRootType
                    strValue = CPawerManageInfo.GetDefaultData(myOriginalDeviceAdminSetting, enmType, myControl)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSleepSettingType
                    strValue = CSleepSetting.GetDefaultData(myOriginalDeviceAdminSetting, enmType, myControl)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminWeeklySettingType
                    strValue = CWeeklyTimerSetting.GetDefaultData(myOriginalDeviceAdminSetting, enmType, myControl)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminOperatingDaySettingType
                    strValue = Process.PowerManage.CRunSetting.GetDefaultData(myOriginalDeviceAdminSetting, enmType, myControl)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminNetworkRootType
                    strValue = CNetworkInfo.GetDefaultData(myOriginalDeviceAdminSetting, enmType, myControl)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminDnsType
                    strValue = CDnsSetting.GetDefaultData(myOriginalDeviceAdminSetting, enmType, myControl)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminRawType
                    strValue = CRawSetting.GetDefaultData(myOriginalDeviceAdminSetting, enmType, myControl)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpFilterRootType
                    strValue = CIPFilteringInfo.GetDefaultData(myOriginalDeviceAdminSetting, enmType, myControl)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpFilterAdmissionType
                    strValue = Process.Network.IPFiltering.CAdmission.GetDefaultData(myOriginalDeviceAdminSetting, enmType, myControl)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpFilterRejectionType
                    strValue = Process.Network.IPFiltering.CRejection.GetDefaultData(myOriginalDeviceAdminSetting, enmType, myControl)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminNetWareType
                    strValue = CNetwereSetting.GetDefaultData(myOriginalDeviceAdminSetting, enmType, myControl)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIppType
                    strValue = CIppSetting.GetDefaultData(myOriginalDeviceAdminSetting, enmType, myControl)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminFtpType
                    strValue = CFtpSetting.GetDefaultData(myOriginalDeviceAdminSetting, enmType, myControl)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSnmpType
                    strValue = CSnmpSetting.GetDefaultData(myOriginalDeviceAdminSetting, enmType, myControl)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSmbType
                    ' Unlike the other cases, the SMB baseline handler receives no panel, only the
                    ' original settings and the setting type.
                    strValue = CSmbSetting.GetDefaultData(myOriginalDeviceAdminSetting, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminAppleTalkType
                    strValue = CAppleTalkSetting.GetDefaultData(myOriginalDeviceAdminSetting, enmType, myControl)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminBonjourType
                    strValue = CBonjourSetting.GetDefaultData(myOriginalDeviceAdminSetting, enmType, myControl)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapType
                    strValue = CLdapSetting.GetDefaultData(myOriginalDeviceAdminSetting, enmType, myControl)

                ' The fixed server index 0 to 4 always equals myLdapIndex, because GetTreeType
                ' chose this server category from it. The other dispatchers pass no index to
                ' LDAP.CServerSetting.
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer1Type
                    strValue = LDAP.CServerSetting.GetDefaultData(myOriginalDeviceAdminSetting, enmType, myControl, 0)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer2Type
                    strValue = LDAP.CServerSetting.GetDefaultData(myOriginalDeviceAdminSetting, enmType, myControl, 1)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer3Type
                    ' For example, an instance built with LDAP index 2 routes server settings to
                    ' AdminLdapServer3Type in GetTreeType, and this case then passes 2 to the
                    ' handler.
                    strValue = LDAP.CServerSetting.GetDefaultData(myOriginalDeviceAdminSetting, enmType, myControl, 2)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer4Type
                    strValue = LDAP.CServerSetting.GetDefaultData(myOriginalDeviceAdminSetting, enmType, myControl, 3)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer5Type
                    strValue = LDAP.CServerSetting.GetDefaultData(myOriginalDeviceAdminSetting, enmType, myControl, 4)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminEMailSmtpType
                    strValue = CEmailSmtpSetting.GetDefaultData(myOriginalDeviceAdminSetting, enmType, myControl)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminEMailPopType
                    strValue = CEmailPopSetting.GetDefaultData(myOriginalDeviceAdminSetting, enmType, myControl)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminTcpSocketType
                    strValue = CTcpSocketSetting.GetDefaultData(myOriginalDeviceAdminSetting, enmType, myControl)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminTimeCompensationType
                    strValue = CTimeCompensationSetting.GetDefaultData(myOriginalDeviceAdminSetting, enmType, myControl)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminReferenceGroupSettingType
                    ' Reference-group settings read and write only the ReferLicenceSetting part of
                    ' PermanentSetting. DataChengedProcess writes to the same part, and both sides
                    ' must stay on the same object.
                    strValue = CReferGroupSetting.GetDefaultData(myOriginalDeviceAdminSetting.PermanentSetting.ReferLicenceSetting, enmType, myControl)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminNetworkFaxSettingType
                    strValue = CNetworkFaxSetting.GetDefaultData(myOriginalDeviceAdminSetting, enmType, myControl)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSmimeSettingType
                    strValue = CSmimeSetting.GetDefaultData(myOriginalDeviceAdminSetting, enmType, myControl)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminEmailSmtpSettingType
                    strValue = CMailReseiveSmtpSetting.GetDefaultData(myOriginalDeviceAdminSetting, enmType, myControl)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpV6AddressSettingType
                    strValue = CIpV6AddressSetting.GetDefaultData(myOriginalDeviceAdminSetting, enmType, myControl)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpSecSettingType
                    strValue = CIpSecSetting.GetDefaultData(myOriginalDeviceAdminSetting, enmType, myControl)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminWebDavServerSettingType
                    strValue = CWebDavServerSetting.GetDefaultData(myOriginalDeviceAdminSetting, enmType, myControl)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminWebDavSettingType
                    strValue = CWebDavSetting.GetDefaultData(myOriginalDeviceAdminSetting, enmType, myControl)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminWebServiceSettingType
                    strValue = CWebServiceSetting.GetDefaultData(myOriginalDeviceAdminSetting, enmType, myControl)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminPrintServiceSettingType
                    strValue = CPrintServiceSetting.GetDefaultData(myOriginalDeviceAdminSetting, enmType, myControl)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminScanServiceSettingType
                    strValue = CScanServiceSetting.GetDefaultData(myOriginalDeviceAdminSetting, enmType, myControl)


            End Select

            Return strValue

        End Function

        '-------------------------------------------------------------------------------
        '　機能：表示名から値に変換する
        '　備考：なし
        '　引数：[enmType]設定のタイプ
        '　戻値：なし
        '-------------------------------------------------------------------------------
        Private Function GetDisplayValue(ByVal enmType As CConst.TypeAdminSetting) As String

            'LayerTypeを取得
            Dim enmTreeType As CCtrPh10PluginTypes.FunctionTreeNodeType = GetTreeType(enmType, myLdapIndex)
            ' This stays "" for categories without a case, so their rows show an empty Value cell.
            Dim strValue As String = ""

            ' The text returned here fills the Value column. It is separate from the data used for
            ' the change comparison.
            Select Case enmTreeType

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminRootType
                    ' Display handlers take the same two arguments as the read handlers in
                    ' GetDisplayData, the panel and the setting type, but they return the text
                    ' shown to the user.
                    strValue = CAdminSetting.GetDisplayValue(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminOnLineSupportType
                    strValue = COnlineSupportSetting.GetDisplayValue(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminScanType
                    strValue = CScannerSetting.GetDisplayValue(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminBoxSettingType
                    strValue = CBoxSetting.GetDisplayValue(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminFaxRootType
                    strValue = CFaxSetting.GetDisplayValue(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminFaxMultiLineType
                    strValue = CMultiLineSetting.GetDisplayValue(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSecurityRootType
                    strValue = CSecurityInfo.GetDisplayValue(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminPowerManageRootType
                    strValue = CPawerManageInfo.GetDisplayValue(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSleepSettingType
                    strValue = CSleepSetting.GetDisplayValue(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminWeeklySettingType
                    strValue = CWeeklyTimerSetting.GetDisplayValue(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminOperatingDaySettingType
                    strValue = Process.PowerManage.CRunSetting.GetDisplayValue(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminNetworkRootType
                    strValue = CNetworkInfo.GetDisplayValue(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminDnsType
                    strValue = CDnsSetting.GetDisplayValue(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminRawType
                    strValue = CRawSetting.GetDisplayValue(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpFilterRootType
                    ' Unlike GetDisplayData, this dispatcher has a handler for the IP filtering
                    ' root, so that row still gets display text in the Value column.
                    strValue = CIPFilteringInfo.GetDisplayValue(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpFilterAdmissionType
                    strValue = Process.Network.IPFiltering.CAdmission.GetDisplayValue(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpFilterRejectionType
                    strValue = Process.Network.IPFiltering.CRejection.GetDisplayValue(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminNetWareType
                    strValue = CNetwereSetting.GetDisplayValue(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIppType
                    strValue = CIppSetting.GetDisplayValue(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminFtpType
                    strValue = CFtpSetting.GetDisplayValue(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSnmpType
                    strValue = CSnmpSetting.GetDisplayValue(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSmbType
                    strValue = CSmbSetting.GetDisplayValue(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminAppleTalkType
                    strValue = CAppleTalkSetting.GetDisplayValue(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminBonjourType
                    strValue = CBonjourSetting.GetDisplayValue(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapType
                    strValue = CLdapSetting.GetDisplayValue(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer1Type, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer2Type, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer3Type, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer4Type, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer5Type
                    ' All five server categories call the same handler with the same arguments, so
                    ' no server index reaches the display text.
                    strValue = LDAP.CServerSetting.GetDisplayValue(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminEMailSmtpType
                    strValue = CEmailSmtpSetting.GetDisplayValue(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminEMailPopType
                    strValue = CEmailPopSetting.GetDisplayValue(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminTcpSocketType
                    strValue = CTcpSocketSetting.GetDisplayValue(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminTimeCompensationType
                    strValue = CTimeCompensationSetting.GetDisplayValue(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminReferenceGroupSettingType
                    strValue = CReferGroupSetting.GetDisplayValue(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminNetworkFaxSettingType
                    strValue = CNetworkFaxSetting.GetDisplayValue(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSmimeSettingType
                    strValue = CSmimeSetting.GetDisplayValue(myControl, enmType)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminEmailSmtpSettingType
                    strValue = CMailReseiveSmtpSetting.GetDisplayValue(myControl, enmType)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpV6AddressSettingType
                    strValue = CIpV6AddressSetting.GetDisplayValue(myControl, enmType)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpSecSettingType
                    strValue = CIpSecSetting.GetDisplayValue(myControl, enmType)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminWebDavServerSettingType
                    strValue = CWebDavServerSetting.GetDisplayValue(myControl, enmType)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminWebDavSettingType
                    strValue = CWebDavSetting.GetDisplayValue(myControl, enmType)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminWebServiceSettingType
                    strValue = CWebServiceSetting.GetDisplayValue(myControl, enmType)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminPrintServiceSettingType
                    strValue = CPrintServiceSetting.GetDisplayValue(myControl, enmType)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminScanServiceSettingType
                    strValue = CScanServiceSetting.GetDisplayValue(myControl, enmType)

            End Select

            Return strValue

        End Function

        '-------------------------------------------------------------------------------
        '　機能：Controlを返す
        '　備考：なし
        '　引数：[enmType]設定のタイプ
        '　戻値：Control
        '-------------------------------------------------------------------------------
        Private Function GetControl(ByVal enmType As CConst.TypeAdminSetting) As Control

            'LayerTypeを取得
            Dim enmTreeType As CCtrPh10PluginTypes.FunctionTreeNodeType = GetTreeType(enmType, myLdapIndex)

            ' A category without a case returns Nothing. CreateViewSubItem and ReviewSubItem then
            ' throw when they use the control.
            Select Case enmTreeType

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminRootType
                    ' Each handler looks up the control for the setting inside the panel.
                    ' CreateViewSubItem writes that control's Tag, and ReviewSubItem reads its
                    ' Enabled state.
                    Return CAdminSetting.GetControl(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminOnLineSupportType
                    Return COnlineSupportSetting.GetControl(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminScanType
                    Return CScannerSetting.GetControl(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminBoxSettingType
                    Return CBoxSetting.GetControl(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminFaxRootType
                    Return CFaxSetting.GetControl(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminFaxMultiLineType
                    Return CMultiLineSetting.GetControl(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSecurityRootType
                    Return CSecurityInfo.GetControl(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminPowerManageRootType
                    Return CPawerManageInfo.GetControl(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSleepSettingType
                    Return CSleepSetting.GetControl(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminWeeklySettingType
                    Return CWeeklyTimerSetting.GetControl(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminOperatingDaySettingType
                    Return Process.PowerManage.CRunSetting.GetControl(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminNetworkRootType
                    Return CNetworkInfo.GetControl(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminDnsType
                    Return CDnsSetting.GetControl(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminRawType
                    Return CRawSetting.GetControl(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpFilterRootType
                    Return CIPFilteringInfo.GetControl(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpFilterAdmissionType
                    Return Process.Network.IPFiltering.CAdmission.GetControl(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpFilterRejectionType
                    Return Process.Network.IPFiltering.CRejection.GetControl(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminNetWareType
                    Return CNetwereSetting.GetControl(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIppType
                    Return CIppSetting.GetControl(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminFtpType
                    Return CFtpSetting.GetControl(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSnmpType
                    Return CSnmpSetting.GetControl(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSmbType
                    Return CSmbSetting.GetControl(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminAppleTalkType
                    Return CAppleTalkSetting.GetControl(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminBonjourType
                    Return CBonjourSetting.GetControl(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapType
                    Return CLdapSetting.GetControl(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer1Type, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer2Type, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer3Type, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer4Type, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer5Type
                    ' The five server categories share this call, and no server index is passed to
                    ' the handler.
                    Return LDAP.CServerSetting.GetControl(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminEMailSmtpType
                    Return CEmailSmtpSetting.GetControl(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminEMailPopType
                    Return CEmailPopSetting.GetControl(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminTcpSocketType
                    Return CTcpSocketSetting.GetControl(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminTimeCompensationType
                    Return CTimeCompensationSetting.GetControl(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminReferenceGroupSettingType
                    Return CReferGroupSetting.GetControl(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminNetworkFaxSettingType
                    Return CNetworkFaxSetting.GetControl(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSmimeSettingType
                    Return CSmimeSetting.GetControl(myControl, enmType)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminEmailSmtpSettingType
                    Return CMailReseiveSmtpSetting.GetControl(myControl, enmType)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpV6AddressSettingType
                    Return CIpV6AddressSetting.GetControl(myControl, enmType)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpSecSettingType
                    Return CIpSecSetting.GetControl(myControl, enmType)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminWebDavServerSettingType
                    Return CWebDavServerSetting.GetControl(myControl, enmType)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminWebDavSettingType
                    Return CWebDavSetting.GetControl(myControl, enmType)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminWebServiceSettingType
                    Return CWebServiceSetting.GetControl(myControl, enmType)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminPrintServiceSettingType
                    Return CPrintServiceSetting.GetControl(myControl, enmType)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminScanServiceSettingType
                    Return CScanServiceSetting.GetControl(myControl, enmType)

            End Select

            Return Nothing

        End Function

        '-------------------------------------------------------------------------------
        '　機能：対象のパネルを表示する
        '　備考：なし
        '　引数：[enmType]設定のタイプ
        '　戻値：なし
        '-------------------------------------------------------------------------------
        Public Sub VisibleTargetPanel(ByVal enmType As CConst.TypeAdminSetting)

            'LayerTypeを取得
            Dim enmTreeType As CCtrPh10PluginTypes.FunctionTreeNodeType = GetTreeType(enmType, myLdapIndex)

            ' A category without a case shows no panel and raises no error.
            Select Case enmTreeType

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminRootType
                    ' Each handler receives the whole panel and the setting type, and this class
                    ' only picks which handler runs.
                    CAdminSetting.VisibleTargetPanel(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminOnLineSupportType
                    COnlineSupportSetting.VisibleTargetPanel(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminScanType
                    CScannerSetting.VisibleTargetPanel(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminBoxSettingType
                    CBoxSetting.VisibleTargetPanel(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminFaxRootType
                    CFaxSetting.VisibleTargetPanel(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminFaxMultiLineType
                    CMultiLineSetting.VisibleTargetPanel(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSecurityRootType
                    CSecurityInfo.VisibleTargetPanel(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminPowerManageRootType
                    CPawerManageInfo.VisibleTargetPanel(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSleepSettingType
                    CSleepSetting.VisibleTargetPanel(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminWeeklySettingType
                    CWeeklyTimerSetting.VisibleTargetPanel(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminOperatingDaySettingType
                    Process.PowerManage.CRunSetting.VisibleTargetPanel(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminNetworkRootType
                    CNetworkInfo.VisibleTargetPanel(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminDnsType
                    CDnsSetting.VisibleTargetPanel(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminRawType
                    CRawSetting.VisibleTargetPanel(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpFilterRootType
                    ' The IP filtering root panel is shown like any other category. The tree
                    ' update for this category happens in DataChengedProcess, not here.
                    CIPFilteringInfo.VisibleTargetPanel(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpFilterAdmissionType
                    Process.Network.IPFiltering.CAdmission.VisibleTargetPanel(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpFilterRejectionType
                    Process.Network.IPFiltering.CRejection.VisibleTargetPanel(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminNetWareType
                    CNetwereSetting.VisibleTargetPanel(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIppType
                    CIppSetting.VisibleTargetPanel(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminFtpType
                    CFtpSetting.VisibleTargetPanel(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSnmpType
                    CSnmpSetting.VisibleTargetPanel(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSmbType
                    CSmbSetting.VisibleTargetPanel(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminAppleTalkType
                    CAppleTalkSetting.VisibleTargetPanel(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminBonjourType
                    CBonjourSetting.VisibleTargetPanel(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapType
                    CLdapSetting.VisibleTargetPanel(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer1Type, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer2Type, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer3Type, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer4Type, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer5Type
                    ' No server index reaches the handler, so the panel shown is chosen from the
                    ' setting type and the panel alone.
                    LDAP.CServerSetting.VisibleTargetPanel(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminEMailSmtpType
                    CEmailSmtpSetting.VisibleTargetPanel(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminEMailPopType
                    CEmailPopSetting.VisibleTargetPanel(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminTcpSocketType
                    CTcpSocketSetting.VisibleTargetPanel(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminTimeCompensationType
                    CTimeCompensationSetting.VisibleTargetPanel(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminReferenceGroupSettingType
                    CReferGroupSetting.VisibleTargetPanel(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminNetworkFaxSettingType
                    CNetworkFaxSetting.VisibleTargetPanel(myControl, enmType)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSmimeSettingType
                    CSmimeSetting.VisibleTargetPanel(myControl, enmType)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminEmailSmtpSettingType
                    CMailReseiveSmtpSetting.VisibleTargetPanel(myControl, enmType)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpV6AddressSettingType
                    CIpV6AddressSetting.VisibleTargetPanel(myControl, enmType)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpSecSettingType
                    CIpSecSetting.VisibleTargetPanel(myControl, enmType)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminWebDavServerSettingType
                    CWebDavServerSetting.VisibleTargetPanel(myControl, enmType)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminWebDavSettingType
                    CWebDavSetting.VisibleTargetPanel(myControl, enmType)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminWebServiceSettingType
                    CWebServiceSetting.VisibleTargetPanel(myControl, enmType)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminPrintServiceSettingType
                    CPrintServiceSetting.VisibleTargetPanel(myControl, enmType)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminScanServiceSettingType
                    CScanServiceSetting.VisibleTargetPanel(myControl, enmType)

            End Select

        End Sub

        '-------------------------------------------------------------------------------
        '　機能：値が変更された時の処理
        '　備考：なし
        '　引数：[enmType]設定のタイプ
        '　　　：[objDevice]データベースコントロール
        '　戻値：なし
        '-------------------------------------------------------------------------------
        Public Sub DataChengedProcess(ByVal enmType As CConst.TypeAdminSetting, ByVal objParameterInfo As CParameterInfo, ByVal objDevice As CDevice)

            ' objDevice must not be Nothing. Edits are written into objDevice's settings. The
            ' baseline held by this instance is only read in this class.
            Dim objDeviceData As CDeviceData = objDevice.DeviceData

            'LayerTypeを取得
            Dim enmTreeType As CCtrPh10PluginTypes.FunctionTreeNodeType = GetTreeType(enmType, myLdapIndex)

            ' Only the edited category is copied from the controls into the settings object before
            ' validation.
            Select Case enmTreeType

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminRootType
                    ' Handlers receive the device's DeviceAdminSetting, the same object that
                    ' AllValidator checks below, so their writes are what gets validated.
                    CAdminSetting.GUIToObject(myControl, objDeviceData.DeviceAdminSetting)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminOnLineSupportType
                    COnlineSupportSetting.GUIToObject(myControl, objDeviceData.DeviceAdminSetting)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminScanType
                    CScannerSetting.GUIToObject(myControl, objDeviceData.DeviceAdminSetting)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminFaxRootType
                    CFaxSetting.GUIToObject(myControl, objDeviceData.DeviceAdminSetting)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminBoxSettingType
                    CBoxSetting.GUIToObject(myControl, objDeviceData.DeviceAdminSetting)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminFaxMultiLineType
                    CMultiLineSetting.GUIToObject(myControl, objDeviceData.DeviceAdminSetting)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSecurityRootType
                    CSecurityInfo.GUIToObject(myControl, objDeviceData.DeviceAdminSetting)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminPowerManageRootType
                    CPawerManageInfo.GUIToObject(myControl, objDeviceData.DeviceAdminSetting)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSleepSettingType
                    CSleepSetting.GUIToObject(myControl, objDeviceData.DeviceAdminSetting)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminWeeklySettingType
                    CWeeklyTimerSetting.GUIToObject(myControl, objDeviceData.DeviceAdminSetting)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminOperatingDaySettingType
                    Process.PowerManage.CRunSetting.GUIToObject(myControl, objDeviceData.DeviceAdminSetting)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminNetworkRootType
                    CNetworkInfo.GUIToObject(myControl, objDeviceData.DeviceAdminSetting)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminDnsType
                    CDnsSetting.GUIToObject(myControl, objDeviceData.DeviceAdminSetting)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminRawType
                    CRawSetting.GUIToObject(myControl, objDeviceData.DeviceAdminSetting)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpFilterRootType
                    ' The IP filtering tree is refreshed only after the new root value is written,
                    ' so the tree sees the updated setting.
                    CIPFilteringInfo.GUIToObject(myControl, objDeviceData.DeviceAdminSetting)
                    objParameterInfo.UpDateIpfilteringTree(objDeviceData.DeviceAdminSetting)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpFilterAdmissionType
                    Process.Network.IPFiltering.CAdmission.GUIToObject(myControl, objDeviceData.DeviceAdminSetting)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpFilterRejectionType
                    Process.Network.IPFiltering.CRejection.GUIToObject(myControl, objDeviceData.DeviceAdminSetting)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminNetWareType
                    CNetwereSetting.GUIToObject(myControl, objDeviceData.DeviceAdminSetting)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIppType
                    CIppSetting.GUIToObject(myControl, objDeviceData.DeviceAdminSetting)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminFtpType
                    CFtpSetting.GUIToObject(myControl, objDeviceData.DeviceAdminSetting)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSnmpType
                    CSnmpSetting.GUIToObject(myControl, objDeviceData.DeviceAdminSetting)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSmbType
                    CSmbSetting.GUIToObject(myControl, objDeviceData.DeviceAdminSetting)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminAppleTalkType
                    CAppleTalkSetting.GUIToObject(myControl, objDeviceData.DeviceAdminSetting)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminBonjourType
                    CBonjourSetting.GUIToObject(myControl, objDeviceData.DeviceAdminSetting)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapType
                    CLdapSetting.GUIToObject(myControl, objDeviceData.DeviceAdminSetting)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer1Type, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer2Type, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer3Type, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer4Type, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer5Type
                    ' No server index is passed here, unlike the baseline lookup, so this call is
                    ' the same for all five server categories.
                    LDAP.CServerSetting.GUIToObject(myControl, objDeviceData.DeviceAdminSetting)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminEMailSmtpType
                    CEmailSmtpSetting.GUIToObject(myControl, objDeviceData.DeviceAdminSetting)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminEMailPopType
                    CEmailPopSetting.GUIToObject(myControl, objDeviceData.DeviceAdminSetting)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminTcpSocketType
                    CTcpSocketSetting.GUIToObject(myControl, objDeviceData.DeviceAdminSetting)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminTimeCompensationType
                    CTimeCompensationSetting.GUIToObject(myControl, objDeviceData.DeviceAdminSetting)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminReferenceGroupSettingType
                    ' This must match the ReferLicenceSetting part that GetDefaultData reads its
                    ' baseline from.
                    CReferGroupSetting.GUIToObject(myControl, objDeviceData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminNetworkFaxSettingType
                    CNetworkFaxSetting.GUIToObject(myControl, objDeviceData.DeviceAdminSetting)

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSmimeSettingType
                    CSmimeSetting.GUIToObject(myControl, objDeviceData.DeviceAdminSetting)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminEmailSmtpSettingType
                    CMailReseiveSmtpSetting.GUIToObject(myControl, objDeviceData.DeviceAdminSetting)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpV6AddressSettingType
                    CIpV6AddressSetting.GUIToObject(myControl, objDeviceData.DeviceAdminSetting)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpSecSettingType
                    CIpSecSetting.GUIToObject(myControl, objDeviceData.DeviceAdminSetting)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminWebDavServerSettingType
                    CWebDavServerSetting.GUIToObject(myControl, objDeviceData.DeviceAdminSetting)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminWebDavSettingType
                    CWebDavSetting.GUIToObject(myControl, objDeviceData.DeviceAdminSetting)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminWebServiceSettingType
                    CWebServiceSetting.GUIToObject(myControl, objDeviceData.DeviceAdminSetting)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminPrintServiceSettingType
                    CPrintServiceSetting.GUIToObject(myControl, objDeviceData.DeviceAdminSetting)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminScanServiceSettingType
                    CScanServiceSetting.GUIToObject(myControl, objDeviceData.DeviceAdminSetting)

            End Select

            ' Every category is revalidated, not only the changed one, and only after the controls
            ' are written to the settings. Only then is the admin tree refreshed, so it shows the
            ' new error state.
            CAdmin.AllValidator(objDeviceData.DeviceAdminSetting, objParameterInfo, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminAll, objDevice)
            ' This clears only the local reference. objDevice still holds its data, and
            ' UpdateTree_Admin receives objDevice itself.
            objDeviceData = Nothing

            'ListViewのアイテムを更新
            objParameterInfo.UpdateTree_Admin(objDevice)

        End Sub

        '-------------------------------------------------------------------------------
        '　機能：設定が第何階層か返す
        '　備考：なし
        '　引数：[intArrayPoint]翻訳情報の配列ポインタ(LDAPの場合のみ指定必要)
        '　戻値：階層Type
        '-------------------------------------------------------------------------------
        Public Shared Function GetTreeType(ByVal enmType As CConst.TypeAdminSetting, ByVal intArrayPoint As Integer) As CCtrPh10PluginTypes.FunctionTreeNodeType

            ' Every dispatcher in this class switches on the category returned here. A new setting
            ' therefore needs a case here and a matching handler case in each dispatcher. A
            ' setting that is not listed makes the function return the default value of the enum.
            ' The dispatchers then match nothing: they return "" or Nothing, or do nothing.
            Select Case enmType

                ' The function is Shared and reads no instance state, so it can classify a setting
                ' without an instance. The instance methods always pass myLdapIndex as
                ' intArrayPoint.
                Case CConst.TypeAdminSetting.ctlDeviceName _
                    , CConst.TypeAdminSetting.ctlSerialNumber _
                    , CConst.TypeAdminSetting.ctlLocation _
                    , CConst.TypeAdminSetting.ctlAdminName _
                    , CConst.TypeAdminSetting.ctlAdminPhone _
                    , CConst.TypeAdminSetting.ctlAdminEmail

                    ' Six setting types make up the root category.
                    Return CCtrPh10PluginTypes.FunctionTreeNodeType.AdminRootType

                Case CConst.TypeAdminSetting.ctlSiteName _
                     , CConst.TypeAdminSetting.ctlSiteInfo _
                     , CConst.TypeAdminSetting.ctlProductURL _
                     , CConst.TypeAdminSetting.ctlCorpURL _
                     , CConst.TypeAdminSetting.ctlSupplyInfo _
                     , CConst.TypeAdminSetting.ctlOnlineURL

                    ' Six online-support setting types map here.
                    Return CCtrPh10PluginTypes.FunctionTreeNodeType.AdminOnLineSupportType


                Case CConst.TypeAdminSetting.ctlTwainLockTime _
                    , CConst.TypeAdminSetting.ctlCompressMono _
                    , CConst.TypeAdminSetting.ctlCompressJPEG _
                    , CConst.TypeAdminSetting.ctlCompressCompactPDF _
                    , CConst.TypeAdminSetting.ctlScanToUSB _
                    , CConst.TypeAdminSetting.ctlOcrSetting _
                    , CConst.TypeAdminSetting.ctlGraphicOutline

                    ' Seven types map to the scan category. ctlScanToUSB belongs here, while the
                    ' differently named ctlBoxScanToUsb maps to the box category at the end.
                    Return CCtrPh10PluginTypes.FunctionTreeNodeType.AdminScanType


                Case CConst.TypeAdminSetting.ctlSavePowerKey _
                    , CConst.TypeAdminSetting.ctlLowPowerValue _
                    , CConst.TypeAdminSetting.ctlSleepMode

                    ' These three types go to the sleep category.
                    Return CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSleepSettingType


                Case CConst.TypeAdminSetting.ctlFaxID _
                    , CConst.TypeAdminSetting.ctlFaxIdName _
                    , CConst.TypeAdminSetting.ctlTtiInfo _
                    , CConst.TypeAdminSetting.ctlRtiInfo _
                    , CConst.TypeAdminSetting.ctlPrintReceiversName _
                    , CConst.TypeAdminSetting.ctlDialType _
                    , CConst.TypeAdminSetting.ctlReceiveType _
                    , CConst.TypeAdminSetting.ctlNumberOfReceive _
                    , CConst.TypeAdminSetting.ctlNumberOfRedial _
                    , CConst.TypeAdminSetting.ctlIntervalOfRedial _
                    , CConst.TypeAdminSetting.ctlAutoCircuitChange _
                    , CConst.TypeAdminSetting.ctlAnsweringDevice _
                    , CConst.TypeAdminSetting.ctlSoundEnable _
                    , CConst.TypeAdminSetting.ctlSoundVolume
                    ' Fourteen types map to the fax root category.
                    Return CCtrPh10PluginTypes.FunctionTreeNodeType.AdminFaxRootType

                Case CConst.TypeAdminSetting.ctlLine2Setting _
                   , CConst.TypeAdminSetting.ctlDialType2nd _
                   , CConst.TypeAdminSetting.ctlNumberOfReceive2nd _
                   , CConst.TypeAdminSetting.ctlSoundEnable2nd
                    Return CCtrPh10PluginTypes.FunctionTreeNodeType.AdminFaxMultiLineType

                Case CConst.TypeAdminSetting.ctlFaxIDMulti
                    ' This separate Case has the same effect as listing ctlFaxIDMulti in the block
                    ' above, and five types map to the multi-line category in all.
                    Return CCtrPh10PluginTypes.FunctionTreeNodeType.AdminFaxMultiLineType

                Case CConst.TypeAdminSetting.ctlSecurityLevel _
                    , CConst.TypeAdminSetting.ctlHDDOverWrite _
                    , CConst.TypeAdminSetting.ctlTempOverWrite _
                    , CConst.TypeAdminSetting.ctlAdminSettingLevel _
                    , CConst.TypeAdminSetting.ctlPasswordAgreement

                    ' Five types make up the security category.
                    Return CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSecurityRootType


                Case CConst.TypeAdminSetting.ctlWeeklyTimerEnable _
                    , CConst.TypeAdminSetting.ctlWeeklyTimerMon _
                    , CConst.TypeAdminSetting.ctlWeeklyTimerTue _
                    , CConst.TypeAdminSetting.ctlWeeklyTimerWed _
                    , CConst.TypeAdminSetting.ctlWeeklyTimerThu _
                    , CConst.TypeAdminSetting.ctlWeeklyTimerFri _
                    , CConst.TypeAdminSetting.ctlWeeklyTimerSat _
                    , CConst.TypeAdminSetting.ctlWeeklyTimerSun _
                    , CConst.TypeAdminSetting.ctlWeeklyTimerLunchTimeOff _
                    , CConst.TypeAdminSetting.ctlWeeklyTimerOverTime _
                    , CConst.TypeAdminSetting.ctlWeeklyTimerOverTimePassword

                    ' Eleven types map to the weekly timer category.
                    Return CCtrPh10PluginTypes.FunctionTreeNodeType.AdminWeeklySettingType


                Case CConst.TypeAdminSetting.ctlWorkingDaySettingYear _
                    , CConst.TypeAdminSetting.ctlWorkingDaySettingMonth _
                    , CConst.TypeAdminSetting.ctlWorkingDaySettingDay _
                    , CConst.TypeAdminSetting.ctlWorkingDaySettingEnable

                    ' Four types map to the operating-day category.
                    Return CCtrPh10PluginTypes.FunctionTreeNodeType.AdminOperatingDaySettingType


                Case CConst.TypeAdminSetting.ctlIpDefinitionMethod _
                    , CConst.TypeAdminSetting.ctlIpAddress _
                    , CConst.TypeAdminSetting.ctlSubnetmask _
                    , CConst.TypeAdminSetting.ctlGateway _
                    , CConst.TypeAdminSetting.ctlAutoConfig

                    ' Five types map to the network root category. The ctlIpv6 address types map
                    ' to a separate category further down.
                    Return CCtrPh10PluginTypes.FunctionTreeNodeType.AdminNetworkRootType


                Case CConst.TypeAdminSetting.ctlDnsHostName _
                    , CConst.TypeAdminSetting.ctlDnsDomainAutoObtain _
                    , CConst.TypeAdminSetting.ctlDnsDomainName _
                    , CConst.TypeAdminSetting.ctlDnsSearchDomainName1 _
                    , CConst.TypeAdminSetting.ctlDnsSearchDomainName2 _
                    , CConst.TypeAdminSetting.ctlDnsSearchDomainName3 _
                    , CConst.TypeAdminSetting.ctlDnsServerAutoObtain _
                    , CConst.TypeAdminSetting.ctlDNSServerSetting1 _
                    , CConst.TypeAdminSetting.ctlDNSServerSetting2 _
                    , CConst.TypeAdminSetting.ctlDNSServerSetting3 _
                    , CConst.TypeAdminSetting.ctlDynamicDnsSetting _
                    , CConst.TypeAdminSetting.ctlDnsSearchDomainAutoObtain _
                    , CConst.TypeAdminSetting.ctlIpv6DnsServerAutoObtain _
                    , CConst.TypeAdminSetting.ctlLlmnr

                    ' Fourteen types go to DNS. They include ctlIpv6DnsServerAutoObtain, which is
                    ' therefore handled by the DNS handlers and not by the IPv6 address ones.
                    Return CCtrPh10PluginTypes.FunctionTreeNodeType.AdminDnsType


                Case CConst.TypeAdminSetting.ctlRawPort1 _
                    , CConst.TypeAdminSetting.ctlRawPort2 _
                    , CConst.TypeAdminSetting.ctlRawPort3 _
                    , CConst.TypeAdminSetting.ctlRawPort4 _
                    , CConst.TypeAdminSetting.ctlRawPort5 _
                    , CConst.TypeAdminSetting.ctlRawPort6

                    ' Six raw port types map here.
                    Return CCtrPh10PluginTypes.FunctionTreeNodeType.AdminRawType


                Case CConst.TypeAdminSetting.ctlIPFiltering
                    ' ctlIPFiltering alone makes up the IP filtering root category. In
                    ' DataChengedProcess this is the only category whose change also calls
                    ' UpDateIpfilteringTree.
                    Return CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpFilterRootType

                Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionEnable _
                     , CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange1 _
                     , CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange2 _
                     , CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange3 _
                     , CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange4 _
                     , CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange5

                    ' Six types map to admission, an enable flag and five ranges. Rejection below
                    ' has the same shape.
                    Return CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpFilterAdmissionType

                Case CConst.TypeAdminSetting.ctlIPFilteringRejectionEnable _
                     , CConst.TypeAdminSetting.ctlIPFilteringRejectionRange1 _
                     , CConst.TypeAdminSetting.ctlIPFilteringRejectionRange2 _
                     , CConst.TypeAdminSetting.ctlIPFilteringRejectionRange3 _
                     , CConst.TypeAdminSetting.ctlIPFilteringRejectionRange4 _
                     , CConst.TypeAdminSetting.ctlIPFilteringRejectionRange5

                    Return CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpFilterRejectionType


                Case CConst.TypeAdminSetting.ctlIPXSettingEnable _
                    , CConst.TypeAdminSetting.ctlNetworkSettingFrameType _
                    , CConst.TypeAdminSetting.ctlUserAuthenticationSetting _
                    , CConst.TypeAdminSetting.ctlNetWarePrintMode _
                    , CConst.TypeAdminSetting.ctlPServerServerName _
                    , CConst.TypeAdminSetting.ctlPServerPassword _
                    , CConst.TypeAdminSetting.ctlPServerQueueScanRate _
                    , CConst.TypeAdminSetting.ctlPServerMode _
                    , CConst.TypeAdminSetting.ctlPServerFileServer _
                    , CConst.TypeAdminSetting.ctlPServerNdsContext _
                    , CConst.TypeAdminSetting.ctlPServerNdsTree _
                    , CConst.TypeAdminSetting.ctlNPrinterPrinterName _
                    , CConst.TypeAdminSetting.ctlNPrinterPrinterNo

                    ' Thirteen types map to the NetWare category.
                    Return CCtrPh10PluginTypes.FunctionTreeNodeType.AdminNetWareType


                Case CConst.TypeAdminSetting.ctlIppSetting _
                    , CConst.TypeAdminSetting.ctlIppAcceptingJob _
                    , CConst.TypeAdminSetting.ctlIppPrintJob _
                    , CConst.TypeAdminSetting.ctlIppJobEnable _
                    , CConst.TypeAdminSetting.ctlIppJobCancel _
                    , CConst.TypeAdminSetting.ctlIppJobAttribute _
                    , CConst.TypeAdminSetting.ctlIppJobOperation _
                    , CConst.TypeAdminSetting.ctlIppPrinterAttribute _
                    , CConst.TypeAdminSetting.ctlIppPrinterName _
                    , CConst.TypeAdminSetting.ctlIppLocation _
                    , CConst.TypeAdminSetting.ctlIppInfo _
                    , CConst.TypeAdminSetting.ctlIppPrinterUri1 _
                    , CConst.TypeAdminSetting.ctlIppPrinterUri2 _
                    , CConst.TypeAdminSetting.ctlIppPrinterUri3 _
                    , CConst.TypeAdminSetting.ctlIppPrinterUri4 _
                    , CConst.TypeAdminSetting.ctlIppPrinterUri5 _
                    , CConst.TypeAdminSetting.ctlIppPrinterUri6 _
                    , CConst.TypeAdminSetting.ctlIppPrinterUri7 _
                    , CConst.TypeAdminSetting.ctlIppPrinterUri8 _
                    , CConst.TypeAdminSetting.ctlIppAuthSetting

                    ' Twenty types map to IPP, and eight of them are the printer URI entries.
                    Return CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIppType


                Case CConst.TypeAdminSetting.ctlProxyServerAddress _
                    , CConst.TypeAdminSetting.ctlProxyPortNo _
                    , CConst.TypeAdminSetting.ctlFtpSending _
                    , CConst.TypeAdminSetting.ctlFtpPortNo _
                    , CConst.TypeAdminSetting.ctlFtpTimeOut _
                    , CConst.TypeAdminSetting.ctlFtpServer

                    ' Six types map to FTP, including the proxy address and port.
                    Return CCtrPh10PluginTypes.FunctionTreeNodeType.AdminFtpType


                Case CConst.TypeAdminSetting.ctlSnmpEnable _
                    , CConst.TypeAdminSetting.ctlSnmpV1V2 _
                    , CConst.TypeAdminSetting.ctlSnmpV3 _
                    , CConst.TypeAdminSetting.ctlSnmpV1 _
                    , CConst.TypeAdminSetting.ctlSnmpUdpPortNo _
                    , CConst.TypeAdminSetting.ctlSnmpWriteCommunityPermission _
                    , CConst.TypeAdminSetting.ctlSnmpReadCommunityName _
                    , CConst.TypeAdminSetting.ctlSnmpWriteCommunityName _
                    , CConst.TypeAdminSetting.ctlSnmpContextName _
                    , CConst.TypeAdminSetting.ctlSnmpDiscoveryUser _
                    , CConst.TypeAdminSetting.ctlSnmpDiscoveryUserName _
                    , CConst.TypeAdminSetting.ctlSnmpReadUserSecurityLevel _
                    , CConst.TypeAdminSetting.ctlSnmpReadUserName _
                    , CConst.TypeAdminSetting.ctlSnmpReadAuthPassword _
                    , CConst.TypeAdminSetting.ctlSnmpReadPrivacyPassword _
                    , CConst.TypeAdminSetting.ctlSnmpWriteUserSecurityLevel _
                    , CConst.TypeAdminSetting.ctlSnmpWriteUserName _
                    , CConst.TypeAdminSetting.ctlSnmpWriteAuthPassword _
                    , CConst.TypeAdminSetting.ctlSnmpWritePrivacyPassword

                    Return CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSnmpType

                Case CConst.TypeAdminSetting.ctlV3AuthType _
                    , CConst.TypeAdminSetting.ctlV3Encryption

                    ' This second Case has the same effect as listing the two v3 types in the
                    ' block above, and 21 types map to SNMP in all.
                    Return CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSnmpType


                Case CConst.TypeAdminSetting.ctlPrintFunctionEnable _
                    , CConst.TypeAdminSetting.ctlNetBiosName _
                    , CConst.TypeAdminSetting.ctlPrintServiceName _
                    , CConst.TypeAdminSetting.ctlWorkGroup _
                    , CConst.TypeAdminSetting.ctlWinsEnable _
                    , CConst.TypeAdminSetting.ctlWinsAutoObtainSetting _
                    , CConst.TypeAdminSetting.ctlPrimaryWinsServerIpAddress _
                    , CConst.TypeAdminSetting.ctlSecondaryWinsServerIpAddress _
                    , CConst.TypeAdminSetting.ctlSmbSendingEnable _
                    , CConst.TypeAdminSetting.ctlNtlmUserAuth _
                    , CConst.TypeAdminSetting.ctlNtlmSetting _
                    , CConst.TypeAdminSetting.ctlDfsSetting

                    Return CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSmbType

                Case CConst.TypeAdminSetting.ctlWinsNodeTypeSetting _
                    , CConst.TypeAdminSetting.ctlDirectHosting
                    ' This has the same effect as adding these two types to the block above, and
                    ' 14 types map to SMB in all.
                    Return CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSmbType


                Case CConst.TypeAdminSetting.ctlAppleTalkEnable _
                    , CConst.TypeAdminSetting.ctlAppleTalkPrinterName _
                    , CConst.TypeAdminSetting.ctlAppleTalkZone

                    Return CCtrPh10PluginTypes.FunctionTreeNodeType.AdminAppleTalkType


                Case CConst.TypeAdminSetting.ctlBonjourEnable _
                    , CConst.TypeAdminSetting.ctlBonjourName

                    ' Two types each map to Bonjour and to the general LDAP category below. Only
                    ' the server-level LDAP types depend on intArrayPoint.
                    Return CCtrPh10PluginTypes.FunctionTreeNodeType.AdminBonjourType


                Case CConst.TypeAdminSetting.ctlLdapEnable _
                    , CConst.TypeAdminSetting.ctlLdapDefaultServer

                    Return CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapType


                Case CConst.TypeAdminSetting.ctlLdapServerName _
                    , CConst.TypeAdminSetting.ctlLdapServerAddress _
                    , CConst.TypeAdminSetting.ctlLdapPortNo _
                    , CConst.TypeAdminSetting.ctlLdapSslOn _
                    , CConst.TypeAdminSetting.ctlLdapSslPortNo _
                    , CConst.TypeAdminSetting.ctlLdapCheckCertificate _
                    , CConst.TypeAdminSetting.ctlLdapSearchBase _
                    , CConst.TypeAdminSetting.ctlLdapMaxResult _
                    , CConst.TypeAdminSetting.ctlLdapAuthSetting _
                    , CConst.TypeAdminSetting.ctlLdapServerAuthMethod _
                    , CConst.TypeAdminSetting.ctlLdapReferral _
                    , CConst.TypeAdminSetting.ctlLdapSearch _
                    , CConst.TypeAdminSetting.ctlLdapTimeOut _
                    , CConst.TypeAdminSetting.ctlLdapConnectTest
                    ' LDAP server settings are split by server. Only intArrayPoint 0 to 4 selects
                    ' a server category. Any other value, including the constructor's default of
                    ' -1, matches no case here. The function then runs off its end and returns the
                    ' default value of FunctionTreeNodeType.
                    Select Case intArrayPoint
                        ' The server category is the index plus one. For example, intArrayPoint 2
                        ' gives AdminLdapServer3Type.
                        Case 0
                            Return CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer1Type
                        Case 1
                            Return CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer2Type
                        Case 2
                            Return CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer3Type
                        Case 3
                            Return CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer4Type
                        Case 4
                            Return CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer5Type
                    End Select

                Case CConst.TypeAdminSetting.ctlMailSendEnable _
                    , CConst.TypeAdminSetting.ctlMailSendScanSending _
                    , CConst.TypeAdminSetting.ctlMailSendStatusNotify _
                    , CConst.TypeAdminSetting.ctlMailSendTotalCounterNotify _
                    , CConst.TypeAdminSetting.ctlMailSendServerAddress _
                    , CConst.TypeAdminSetting.ctlMailSendPortNo _
                    , CConst.TypeAdminSetting.ctlMailSendUserSslTsl _
                    , CConst.TypeAdminSetting.ctlMailSendSslTslPortNo _
                    , CConst.TypeAdminSetting.ctlMailSendTimeOut _
                    , CConst.TypeAdminSetting.ctlMailSendServerLimit _
                    , CConst.TypeAdminSetting.ctlMailSendFrom _
                    , CConst.TypeAdminSetting.ctlMailSendAuthSetting _
                    , CConst.TypeAdminSetting.ctlMailSendBinaryDivision _
                    , CConst.TypeAdminSetting.ctlMailSendCheckCertificate
                    Return CCtrPh10PluginTypes.FunctionTreeNodeType.AdminEMailSmtpType

                Case CConst.TypeAdminSetting.ctlMailSendUserEncryption
                    ' This has the same effect as listing the type above, and 15 types map to the
                    ' AdminEMailSmtpType category in all.
                    Return CCtrPh10PluginTypes.FunctionTreeNodeType.AdminEMailSmtpType


                Case CConst.TypeAdminSetting.ctlMailReceiveEnable _
                    , CConst.TypeAdminSetting.ctlMailReceiveServerAddress _
                    , CConst.TypeAdminSetting.ctlMailReceivePortNo _
                    , CConst.TypeAdminSetting.ctlMailReceiveUserSslTsl _
                    , CConst.TypeAdminSetting.ctlMailReceiveSslTslPortNo _
                    , CConst.TypeAdminSetting.ctlMailReceiveCheckCertificate _
                    , CConst.TypeAdminSetting.ctlMailReceiveUserName _
                    , CConst.TypeAdminSetting.ctlMailReceivePassword _
                    , CConst.TypeAdminSetting.ctlMailReceiveApop _
                    , CConst.TypeAdminSetting.ctlMailReceiveTimeOut _
                    , CConst.TypeAdminSetting.ctlMailReceiveMdnResult _
                    , CConst.TypeAdminSetting.ctlMailReceiveAutoReceive

                    ' Twelve types map to the AdminEMailPopType category.
                    Return CCtrPh10PluginTypes.FunctionTreeNodeType.AdminEMailPopType


                Case CConst.TypeAdminSetting.ctlTcpSocketEnable _
                    , CConst.TypeAdminSetting.ctlTcpSocketPortNo _
                    , CConst.TypeAdminSetting.ctlTcpSocketUserSslTsl _
                    , CConst.TypeAdminSetting.ctlTcpSocketSslPortNo _
                    , CConst.TypeAdminSetting.ctlTcpSocketCheckCertificate _
                    , CConst.TypeAdminSetting.ctlTcpSocketAsciiMode _
                    , CConst.TypeAdminSetting.ctlTcpSocketAsciiModePortNo

                    ' Seven types map to the TCP socket category.
                    Return CCtrPh10PluginTypes.FunctionTreeNodeType.AdminTcpSocketType


                Case CConst.TypeAdminSetting.ctlNtpEnable _
                    , CConst.TypeAdminSetting.ctlNtpIpv6ServerAddressAutoObtain _
                    , CConst.TypeAdminSetting.ctlNtpServerAddress _
                    , CConst.TypeAdminSetting.ctlNtpPortNo _
                    , CConst.TypeAdminSetting.ctlNtpAutoTimeSetting _
                    , CConst.TypeAdminSetting.ctlNtpPollingTime

                    ' Six time-compensation types map here.
                    Return CCtrPh10PluginTypes.FunctionTreeNodeType.AdminTimeCompensationType


                Case CConst.TypeAdminSetting.ctlReferLevel01 _
                    , CConst.TypeAdminSetting.ctlReferLevel02 _
                    , CConst.TypeAdminSetting.ctlReferLevel03 _
                    , CConst.TypeAdminSetting.ctlReferLevel04 _
                    , CConst.TypeAdminSetting.ctlReferLevel05 _
                    , CConst.TypeAdminSetting.ctlReferLevel06 _
                    , CConst.TypeAdminSetting.ctlReferLevel07 _
                    , CConst.TypeAdminSetting.ctlReferLevel08 _
                    , CConst.TypeAdminSetting.ctlReferLevel09 _
                    , CConst.TypeAdminSetting.ctlReferLevel10 _
                    , CConst.TypeAdminSetting.ctlReferLevel11 _
                    , CConst.TypeAdminSetting.ctlReferLevel12 _
                    , CConst.TypeAdminSetting.ctlReferLevel13 _
                    , CConst.TypeAdminSetting.ctlReferLevel14 _
                    , CConst.TypeAdminSetting.ctlReferLevel15 _
                    , CConst.TypeAdminSetting.ctlReferLevel16 _
                    , CConst.TypeAdminSetting.ctlReferLevel17 _
                    , CConst.TypeAdminSetting.ctlReferLevel18 _
                    , CConst.TypeAdminSetting.ctlReferLevel19 _
                    , CConst.TypeAdminSetting.ctlReferLevel20

                    ' Twenty reference-level types map here.
                    Return CCtrPh10PluginTypes.FunctionTreeNodeType.AdminReferenceGroupSettingType

                Case CConst.TypeAdminSetting.ctlNetworkFax
                    ' ctlNetworkFax alone makes up this category.
                    Return CCtrPh10PluginTypes.FunctionTreeNodeType.AdminNetworkFaxSettingType

                Case CConst.TypeAdminSetting.ctlIpv6Auto,
                        CConst.TypeAdminSetting.ctlIpv6GlobalAddress,
                        CConst.TypeAdminSetting.ctlIpv6PrefixLength,
                        CConst.TypeAdminSetting.ctlIpv6LinkLocalAddress,
                        CConst.TypeAdminSetting.ctlIpv6GatewayAddress
                    ' Five types map to the IPv6 address category.
                    Return CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpV6AddressSettingType

                Case CConst.TypeAdminSetting.ctlSmimeCondition,
                     CConst.TypeAdminSetting.ctlSmimeEnable,
                    CConst.TypeAdminSetting.ctlSmimeSignature,
                    CConst.TypeAdminSetting.ctlSmimeEncryption,
                    CConst.TypeAdminSetting.ctlSmimeUntrustedMail,
                    CConst.TypeAdminSetting.ctlSmimeAutomaticObtain,
                    CConst.TypeAdminSetting.ctlSmimePrintInfomation,
                    CConst.TypeAdminSetting.ctlSmimeCheckCertificate
                    ' Eight types map to the S/MIME category.
                    Return CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSmimeSettingType

                Case CConst.TypeAdminSetting.ctlMlRcvSmtpEnable,
                      CConst.TypeAdminSetting.ctlMlRcvSmtpSslType,
                      CConst.TypeAdminSetting.ctlMlRcvSmtpPortNo,
                      CConst.TypeAdminSetting.ctlMlRcvSmtpSslPortNo,
                      CConst.TypeAdminSetting.ctlMlRcvSmtpTimeOut,
                      CConst.TypeAdminSetting.ctlMlRcvSmtpAuthType,
                      CConst.TypeAdminSetting.ctlMlRcvSmtpLoginUse,
                      CConst.TypeAdminSetting.ctlMlRcvSmtpPlainUse,
                      CConst.TypeAdminSetting.ctlMlRcvSmtpCramMd5Use,
                      CConst.TypeAdminSetting.ctlMlRcvSmtpDigestMd5Use,
                      CConst.TypeAdminSetting.ctlMlRcvSmtpAuthSetting,
                      CConst.TypeAdminSetting.ctlMlRcvSmtpDomainFilterAdmission,
                      CConst.TypeAdminSetting.ctlMlRcvSmtpDomainFilterRejection,
                      CConst.TypeAdminSetting.ctlMlRcvSmtpDsnResult,
                      CConst.TypeAdminSetting.ctlMlRcvSmtpMaxConnectCount
                    ' Fifteen ctlMlRcvSmtp types map to AdminEmailSmtpSettingType. Despite the
                    ' similar name, this category is distinct from AdminEMailSmtpType above.
                    Return CCtrPh10PluginTypes.FunctionTreeNodeType.AdminEmailSmtpSettingType
                Case CConst.TypeAdminSetting.ctlIpsecEnable,
                      CConst.TypeAdminSetting.ctlIpsecEffectiveTime,
                      CConst.TypeAdminSetting.ctlIpsecDiffieHellmanGroup,
                      CConst.TypeAdminSetting.ctlIpsecScrapTime,
                      CConst.TypeAdminSetting.ctlIpsecIke,
                      CConst.TypeAdminSetting.ctlIpsecSa,
                      CConst.TypeAdminSetting.ctlIpsecPfs
                    ' Seven types map to the IPsec category.
                    Return CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpSecSettingType
                Case CConst.TypeAdminSetting.ctlWebDavSvrEnable,
                       CConst.TypeAdminSetting.ctlWebDavSvrSSL,
                       CConst.TypeAdminSetting.ctlWebDavSvrPassword
                    ' Three types map to the WebDAV server category. The eight ctlWebDav types
                    ' below map to a separate category.
                    Return CCtrPh10PluginTypes.FunctionTreeNodeType.AdminWebDavServerSettingType

                Case CConst.TypeAdminSetting.ctlWebDavEnable,
                       CConst.TypeAdminSetting.ctlWebDavTimeout,
                       CConst.TypeAdminSetting.ctlWebDavHost,
                       CConst.TypeAdminSetting.ctlWebDavPort,
                       CConst.TypeAdminSetting.ctlWebDavUser,
                       CConst.TypeAdminSetting.ctlWebDavCharSet,
                       CConst.TypeAdminSetting.ctlWebDavCheckCertificate,
                       CConst.TypeAdminSetting.ctlWebDavChunkSend
                    Return CCtrPh10PluginTypes.FunctionTreeNodeType.AdminWebDavSettingType

                Case CConst.TypeAdminSetting.ctlWebServiceEnableSsl,
                       CConst.TypeAdminSetting.ctlWebServiceFriendlyName,
                       CConst.TypeAdminSetting.ctlWebServicePublicationService,
                       CConst.TypeAdminSetting.ctlWebServiceCheckCertificate
                    ' Four types map to the web-service category.
                    Return CCtrPh10PluginTypes.FunctionTreeNodeType.AdminWebServiceSettingType

                Case CConst.TypeAdminSetting.ctlPrintServiceEnable,
                       CConst.TypeAdminSetting.ctlPrintServicePrinterName,
                       CConst.TypeAdminSetting.ctlPrintServicePlaceName,
                       CConst.TypeAdminSetting.ctlPrintServicePrinterInfo
                    ' Four types map to the print-service category.
                    Return CCtrPh10PluginTypes.FunctionTreeNodeType.AdminPrintServiceSettingType

                Case CConst.TypeAdminSetting.ctlScanServiceEnable,
                       CConst.TypeAdminSetting.ctlScanServiceScannerName,
                       CConst.TypeAdminSetting.ctlScanServicePlaceName,
                       CConst.TypeAdminSetting.ctlScanServiceScannerInfo,
                       CConst.TypeAdminSetting.ctlScanServiceTimeOut
                    ' Five types map to the scan-service category.
                    Return CCtrPh10PluginTypes.FunctionTreeNodeType.AdminScanServiceSettingType
                Case CConst.TypeAdminSetting.ctlBoxScanToUsb,
                        CConst.TypeAdminSetting.ctlUsbPrint,
                        CConst.TypeAdminSetting.ctlUsbToBox
                    ' Three types map to the box category.
                    Return CCtrPh10PluginTypes.FunctionTreeNodeType.AdminBoxSettingType

            End Select

        End Function

        '-------------------------------------------------------------------------------
        '　機能：各セッティングを初期化する
        '　備考：なし
        '　引数：[enmFunctionTreeNodeType]初期化したいセッティングのタイプ
        '　　　：[objParameterInfo]パラメータ
        '　　　：[objDevice]データベースコントロール
        '　戻値：なし
        '-------------------------------------------------------------------------------
        Public Sub InitControl(ByVal enmFunctionTreeNodeType As CCtrPh10PluginTypes.FunctionTreeNodeType, _
                               ByVal objParameterInfo As CParameterInfo, _
                               Optional ByVal objDevice As CDevice = Nothing)

            ' This method takes a category directly, not a setting type, so myLdapIndex plays no
            ' part here.
            Select Case enmFunctionTreeNodeType

                ' A caller sets up panels one category at a time with this method. A category
                ' without a case does nothing.
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminRootType
                    ' Each handler sets up its controls from the parameter object passed in, not
                    ' from myParameterInfo.
                    CAdminSetting.InitControl(myControl, objParameterInfo)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminOnLineSupportType
                    COnlineSupportSetting.InitControl(myControl, objParameterInfo)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminScanType
                    CScannerSetting.InitControl(myControl, objParameterInfo)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminBoxSettingType
                    CBoxSetting.InitControl(myControl, objParameterInfo)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminFaxRootType
                    ' objDevice reaches only the fax, multi-line, sleep, SNMP and S/MIME handlers.
                    ' The other handlers are initialised from objParameterInfo alone.
                    CFaxSetting.InitControl(myControl, objParameterInfo, objDevice)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminFaxMultiLineType
                    CMultiLineSetting.InitControl(myControl, objParameterInfo, objDevice)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSecurityRootType
                    CSecurityInfo.InitControl(myControl, objParameterInfo)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminPowerManageRootType
                    CPawerManageInfo.InitControl(myControl, objParameterInfo)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSleepSettingType
                    CSleepSetting.InitControl(myControl, objParameterInfo, objDevice)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminWeeklySettingType
                    CWeeklyTimerSetting.InitControl(myControl, objParameterInfo)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminOperatingDaySettingType
                    Process.PowerManage.CRunSetting.InitControl(myControl, objParameterInfo)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminNetworkRootType
                    CNetworkInfo.InitControl(myControl, objParameterInfo)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminDnsType
                    CDnsSetting.InitControl(myControl, objParameterInfo)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminRawType
                    CRawSetting.InitControl(myControl, objParameterInfo)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpFilterRootType
                    CIPFilteringInfo.InitControl(myControl, objParameterInfo)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpFilterAdmissionType
                    Process.Network.IPFiltering.CAdmission.InitControl(myControl, objParameterInfo)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpFilterRejectionType
                    Process.Network.IPFiltering.CRejection.InitControl(myControl, objParameterInfo)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminNetWareType
                    CNetwereSetting.InitControl(myControl, objParameterInfo)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIppType
                    CIppSetting.InitControl(myControl, objParameterInfo)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminFtpType
                    CFtpSetting.InitControl(myControl, objParameterInfo)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSnmpType
                    CSnmpSetting.InitControl(myControl, objParameterInfo, objDevice)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSmbType
                    CSmbSetting.InitControl(myControl, objParameterInfo)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminAppleTalkType
                    CAppleTalkSetting.InitControl(myControl, objParameterInfo)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminBonjourType
                    CBonjourSetting.InitControl(myControl, objParameterInfo)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapType
                    CLdapSetting.InitControl(myControl, objParameterInfo)
                ' All five LDAP servers share one initialisation call, and no server index is
                ' passed.
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer1Type _
                    , CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer2Type _
                    , CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer3Type _
                    , CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer4Type _
                    , CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer5Type
                    LDAP.CServerSetting.InitControl(myControl, objParameterInfo)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminEMailSmtpType
                    CEmailSmtpSetting.InitControl(myControl, objParameterInfo)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminEMailPopType
                    CEmailPopSetting.InitControl(myControl, objParameterInfo)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminTcpSocketType
                    CTcpSocketSetting.InitControl(myControl, objParameterInfo)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminTimeCompensationType
                    CTimeCompensationSetting.InitControl(myControl, objParameterInfo)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminReferenceGroupSettingType
                    CReferGroupSetting.InitControl(myControl, objParameterInfo)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminNetworkFaxSettingType
                    CNetworkFaxSetting.InitControl(myControl, objParameterInfo)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSmimeSettingType
                    CSmimeSetting.InitControl(myControl, objParameterInfo, objDevice)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminEmailSmtpSettingType
                    CMailReseiveSmtpSetting.InitControl(myControl, objParameterInfo)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpV6AddressSettingType
                    CIpV6AddressSetting.InitControl(myControl, objParameterInfo)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpSecSettingType
                    CIpSecSetting.InitControl(myControl, objParameterInfo)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminWebDavServerSettingType
                    CWebDavServerSetting.InitControl(myControl, objParameterInfo)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminWebDavSettingType
                    CWebDavSetting.InitControl(myControl, objParameterInfo)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminWebServiceSettingType
                    CWebServiceSetting.InitControl(myControl, objParameterInfo)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminPrintServiceSettingType
                    CPrintServiceSetting.InitControl(myControl, objParameterInfo)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminScanServiceSettingType
                    CScanServiceSetting.InitControl(myControl, objParameterInfo)
            End Select

        End Sub

#End Region

    End Class

End Namespace
