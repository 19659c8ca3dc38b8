' Shows a device's authentication settings as a four-column list, with one row per setting and a
' matching editor control in a detail panel that appears when the row is selected. On load,
' ObjectToGUI copies DeviceData values into the editors. InitForm then adds the rows in a fixed
' order and stores each row's index in its control's Tag. Only after that are the DataChanged
' handlers attached. Each edit runs DataChengedProcess, which writes every editor back into
' DeviceData, validates, refreshes the row, derives the setting's EditFlag from all row statuses
' and refreshes the tree. DeviceDataB02 is the baseline that decides whether a row counts as
' updated.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AuthSetting.UserControl
Imports System.Text.RegularExpressions
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Validater
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device

Namespace GUI.MdiChild.AuthSetting
    ''' <summary>
    ''' One instance edits the authentication setting of a single device. The list rows, the Tag
    ''' numbering of the editor controls and the event handler wiring are all built during Load.
    ''' Later code assumes that this wiring has already happened.
    ''' </summary>
    Public Class MfpAuthSetting
        Inherits AbstractMfpView

        '**************************************************************************************************
        ' Structure/Enum
        '**************************************************************************************************
        '''-----------------------------------------------------------------------------
        ''' <summary>
        ''' 区分のList
        ''' </summary>
        ''' <remarks></remarks>
        '''-----------------------------------------------------------------------------
        Enum TypeSetting
            ''' <summary>
            ''' Each member except noData names one editor control. CreateViewSubItem stores the
            ''' member in the row's Tag so the selection handler can find the control again, and
            ''' GetControl, GetDisplayData and GetDisplayValue all switch on it. noData has no
            ''' control, so GetControl returns Nothing for it.
            ''' </summary>
            noData = 0
            ctlCounterLimitAction
            ctlUserCounter
            ctlConnect
            ctlNotSpecify
            ctlUserList
            ctlLogOut
            ctlPublicFunc
            ctlPublicUser
            ctlPublicEnabled
            ctlPublicBoxLimit
            ctlUserMethod
            ctlADReusableTime
            ctlUandTColorManage
            ctlEnableHomeAddress
            ctlSendAddressLimit
        End Enum

        '**************************************************************************************************
        ' Constant
        '**************************************************************************************************
        '''-----------------------------------------------------------------------------
        ''' <summary>
        ''' リストのスクロールバーサイズ
        ''' </summary>
        ''' <remarks>リストのスクロールバーサイズ</remarks>
        '''-----------------------------------------------------------------------------
        Private Const SCROLLBAR_WIDTH As Integer = 22
        '''-----------------------------------------------------------------------------
        ''' <summary>
        ''' リストの項目列インデックス
        ''' </summary>
        ''' <remarks></remarks>
        '''-----------------------------------------------------------------------------
        Private Const COLUMN_STATUS As Integer = 0
        ''' <summary>
        ''' These are indices into a row's SubItems, where index 0 is the item text holding the edit
        ''' status. They must follow both the column order in InitListView and the SubItems.Add
        ''' order in CreateViewSubItem. If either side is reordered without changing these, every
        ''' status, value and result write lands in the wrong cell.
        ''' </summary>
        Private Const COLUMN_ITEM As Integer = 1
        Private Const COLUMN_VALUE As Integer = 2
        Private Const COLUMN_RESULT As Integer = 3

        ''' <summary>
        ''' Created in myInit with the message box title taken from the parameter object.
        ''' </summary>
        Private myMessageBox As CMessageBox
        ''' <summary>
        ''' Holds the index the next row will get and the number written into its control's Tag.
        ''' InitForm resets it to 0 before adding rows, so Tag numbers match ListView indices only
        ''' while rows are appended in order and never removed.
        ''' </summary>
        Private myListIndex As Integer

        ''' <summary>
        ''' Holds the EditFlag recorded by the last public-box-limit edit in DataChengedProcess. It
        ''' starts as all, meaning not yet edited. InitForm resets it, and CanChangeFlag reads it to
        ''' decide whether other edits may overwrite the setting's EditFlag.
        ''' </summary>
        Private myPublicUserBoxLimitFlag As EEditFlag = EEditFlag.all

        ''' <summary>
        ''' The base constructor runs first, then InitializeComponent creates the designer controls,
        ''' and only then can myInit style and prepare them. The mode button handler is attached
        ''' last, after the controls exist.
        ''' </summary>
        Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As CDevice, ByVal _ParameterInfo As CParameterInfo)
            MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            InitializeComponent()
            myInit()

            AddHandler btnChangeMode_Acs.Click, AddressOf btnChangeMode_Acs_Click
        End Sub

        Private Sub myInit()

            ' The message box title comes from the parameter object, which must already be
            ' available here.
            myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)
            CFormUtility.SetControlStyle(Me, ToolTip1)

            ' InitControl must run before the controls are docked and populated. InitListView
            ' creates the four columns before any row is added by InitForm. AllOff then hides
            ' every editor until a row is selected.
            InitControl()
            AllInitialize()
            InitListView(SCROLLBAR_WIDTH)
            AllOff()

        End Sub

#Region "Property ====================================================="

        Private Property PublicUserBoxLimitFlag As EEditFlag
            Get
                Return myPublicUserBoxLimitFlag
            End Get

            Set(ByVal value As EEditFlag)
                myPublicUserBoxLimitFlag = value
            End Set
        End Property

#End Region

#Region "Initialize ================================================="

        '''-----------------------------------------------------------------------------
        ''' <summary>
        ''' コントロール初期化時にコントロールスタイルを設定する
        ''' </summary>
        ''' <remarks></remarks>
        '''-----------------------------------------------------------------------------
        Private Sub InitControl()
            ' Each editor is given the shared tooltip and the parameter object. The controls
            ' called with a leading Nothing take one more argument, which is left empty here.
            ctlCounterLimitAction.InitControl(Nothing, ToolTip1, m_ParameterInfo)
            ctlUserCounter.InitControl(ToolTip1, m_ParameterInfo)
            ctlConnect.InitControl(ToolTip1, m_ParameterInfo)
            ctlNotSpecify.InitControl(ToolTip1, m_ParameterInfo)
            ctlUserMethod.InitControl(Nothing, ToolTip1, m_ParameterInfo)
            ctlUserList.InitControl(ToolTip1, m_ParameterInfo)
            ctlLogOut.InitControl(ToolTip1, m_ParameterInfo)
            ctlPublicFunc.InitControl(ToolTip1, m_ParameterInfo)
            ctlPublicUser.InitControl(ToolTip1, m_ParameterInfo)
            ctlPublicEnabled.InitControl(Nothing, ToolTip1, m_ParameterInfo)
            ctlPublicBoxLimit.InitControl(ToolTip1, m_ParameterInfo)
            ' Only the reusable time editor gets a validation definition, a numeric input type and
            ' the title label. Its input rules come from the definition object, not from this
            ' form.
            ctlADReusableTime.InitControl(Validater.DefAuth_AuthSetting.AuthMode.ServerSetting.ActiveDirectoryTicket.ReusableTime, _
                                          UserComponent.PsaInputText.ControlType.Numeric, lblTitle_Acs, ToolTip1, m_ParameterInfo)
            ctlUandTColorManage.InitControl(Nothing, ToolTip1, m_ParameterInfo)
            ctlEnableHomeAddress.InitControl(ToolTip1, m_ParameterInfo)
            ctlSendAddressLimit.InitControl(ToolTip1, m_ParameterInfo)
        End Sub

        '''-----------------------------------------------------------------------------
        ''' <summary>
        ''' コントロールにデータをセットする
        ''' </summary>
        ''' <remarks></remarks>
        '''-----------------------------------------------------------------------------
        Private Sub AllInitialize()
            ' Every editor fills the same detail area. AllOff and the selection handler make sure
            ' only one is visible at a time, so they never overlap.
            ctlCounterLimitAction.Dock = DockStyle.Fill
            ctlUserCounter.Dock = DockStyle.Fill
            ctlConnect.Dock = DockStyle.Fill
            ctlNotSpecify.Dock = DockStyle.Fill
            ctlUserMethod.Dock = DockStyle.Fill
            ctlUserList.Dock = DockStyle.Fill
            ctlLogOut.Dock = DockStyle.Fill
            ctlPublicFunc.Dock = DockStyle.Fill
            ctlPublicUser.Dock = DockStyle.Fill
            ctlPublicEnabled.Dock = DockStyle.Fill
            ctlPublicBoxLimit.Dock = DockStyle.Fill
            ctlADReusableTime.Dock = DockStyle.Fill
            ctlUandTColorManage.Dock = DockStyle.Fill
            ctlEnableHomeAddress.Dock = DockStyle.Fill
            ctlSendAddressLimit.Dock = DockStyle.Fill
        End Sub

        '''-----------------------------------------------------------------------------
        ''' <summary>
        ''' リストを初期化する
        ''' </summary>
        ''' <param name="intScrollBarWidth"></param>
        ''' <remarks></remarks>
        '''-----------------------------------------------------------------------------
        Public Sub InitListView(ByVal intScrollBarWidth As Integer)
            ' The scrollbar width is taken off first so the columns fit without a horizontal
            ' scrollbar. For example, a list 622 pixels wide leaves 600, giving status 60, item 90
            ' and value 180.
            Dim intWidth As Double = lstSetting.Width - intScrollBarWidth
            Dim intSubItemStatusWidth As Integer = CInt(intWidth * 0.1)
            Dim intSubItemItemWidth As Integer = CInt(intWidth * 0.15)
            Dim intSubItemValueWidth As Integer = CInt(intWidth * 0.3)
            ' The result column takes whatever remains, so the four widths add up exactly to the
            ' usable width despite CInt rounding. In the example above it gets 600 - 330 = 270.
            Dim intSubItemResultWidth As Integer = CInt(intWidth) - (intSubItemStatusWidth + intSubItemItemWidth + intSubItemValueWidth)

            ' Wrapping the property changes in BeginUpdate and EndUpdate lets the list redraw once
            ' instead of after each change.
            With lstSetting
                .BeginUpdate()
                .View = View.Details
                .MultiSelect = False
                .GridLines = True
                .CheckBoxes = False
                .HideSelection = False
                .HeaderStyle = ColumnHeaderStyle.Nonclickable
                .FullRowSelect = True
                .HoverSelection = False
                ' Column headers come from resources. The order of these four Add calls fixes the
                ' COLUMN_ constants.
                .Columns.Add(CResource.GetResource("ColumnName_Status", "", ""), intSubItemStatusWidth, HorizontalAlignment.Left)
                .Columns.Add(CResource.GetResource("ColumnName_Item", "", ""), intSubItemItemWidth, HorizontalAlignment.Left)
                .Columns.Add(CResource.GetResource("ColumnName_Value", "", ""), intSubItemValueWidth, HorizontalAlignment.Left)
                .Columns.Add(CResource.GetResource("ColumnName_Result", "", ""), intSubItemResultWidth, HorizontalAlignment.Left)
                .EndUpdate()
            End With
        End Sub

        '''-----------------------------------------------------------------------------
        ''' <summary>
        ''' フォームの初期化
        ''' </summary>
        ''' <remarks></remarks>
        '''-----------------------------------------------------------------------------
        Private Sub InitForm()
            ' These receive the validator's results. strErrorItem and stcErrorItemList are
            ' parallel arrays, so element i of one belongs with element i of the other.
            Dim strErrorCode As String = ""
            Dim strErrorItem As String() = Nothing
            Dim stcErrorItemList As Fixed.AUTH_SETTING() = Nothing
            Dim intErrorIndex As Integer = -1

            ' This forgets any earlier box-limit edit so that CanChangeFlag starts from the "never
            ' edited" state.
            PublicUserBoxLimitFlag = EEditFlag.all


            ' Row numbering must restart at 0 because CreateViewSubItem copies this counter into
            ' each control's Tag, and later lookups treat the Tag as a ListView index.
            myListIndex = 0    '表示順

            ' intReturn works as a bit set: value 2 means user settings apply and value 1 means
            ' track settings apply. For example, both conditions give 3, so (3 And 2) = 2 and the
            ' user rows are shown. Track alone gives 1, so the user rows are skipped.
            Dim intReturn As Integer = 0
            Dim blnDoTrack As Boolean = False

            If m_ParameterInfo.DoUserSetting(m_DeviceInfo.DeviceData.Authentication.AuthSetting) Then
                intReturn = 2 '条件を満たしているので
            End If

            If m_ParameterInfo.DoTrackSetting(m_DeviceInfo.DeviceData.Authentication.AuthSetting) Then
                intReturn += 1 '条件を満たしているので
            End If

            ' The user counter and connect rows are added only when user and track authentication
            ' are combined.
            If CAuthSetting.IsUserAuthAndTrack(m_DeviceInfo.DeviceData.Authentication.AuthSetting) Then
                blnDoTrack = True
            End If

            '認証モードはユーザ認証もしくはパブリックユーザが表示されている。
            '['ユーザカウンタ数]を表示 [装置のファームに合わせる]
            If blnDoTrack Then
                ' Row order here decides the row indices. Only these two rows appear for the
                ' combined mode, and they always come first when present.
                CreateViewSubItem(CResource.GetResource("ColumnName_UserCounter", "", ""), MfpAuthSetting.TypeSetting.ctlUserCounter)
                'ユーザ認証とトラック認証を連動する [装置のファームに合わせる]
                CreateViewSubItem(CResource.GetResource("ColumnName_Connect", "", ""), MfpAuthSetting.TypeSetting.ctlConnect)
            End If

            '認証モードがユーザ認証
            'ユーザーリスト [装置のファームに合わせる]
            If (intReturn And 2) = 2 Then  'ユーザー(ユーザ／ユーザかつトラック)
                ' The user list, public user and user method rows are added only when the user bit
                ' of intReturn is set.
                CreateViewSubItem(CResource.GetResource("ColumnName_UserList", "", ""), MfpAuthSetting.TypeSetting.ctlUserList)
            End If

            '認証モードがユーザ認証
            'パブリックユーザー関連 [装置のファームに合わせる]
            If (intReturn And 2) = 2 Then  'ユーザー(ユーザ／ユーザかつトラック)
                CreateViewSubItem(CResource.GetResource("ColumnName_PublicFunc", "", ""), MfpAuthSetting.TypeSetting.ctlPublicFunc)
                CreateViewSubItem(CResource.GetResource("ColumnName_PublicUser", "", ""), MfpAuthSetting.TypeSetting.ctlPublicUser)
                CreateViewSubItem(CResource.GetResource("ColumnName_PublicEnabled", "", ""), MfpAuthSetting.TypeSetting.ctlPublicEnabled)
            End If

            '認証モードがユーザ認証
            'ユーザー認証方式 [装置のファームに合わせる]
            If (intReturn And 2) = 2 Then  'ユーザー(ユーザ／ユーザかつトラック)
                ' The user method row comes last among the user rows. The reusable time row that
                ' follows is always added, so the list has at least one row. ObjectToGUI relies on
                ' that when it selects row 0.
                CreateViewSubItem(CResource.GetResource("ColumnName_UserMethod", "", ""), MfpAuthSetting.TypeSetting.ctlUserMethod)
            End If

            'AD認証プロトコルの再利用可能時間
            'これは、ユーザー認証方式が､"AD認証プロトコルを使用"を選択した時だけ表示、編集可能となります。
            CreateViewSubItem(CResource.GetResource("ColumnName_ADTicket", "", ""), MfpAuthSetting.TypeSetting.ctlADReusableTime)

            ' Enabling runs after the rows exist. It may disable the user method editor and turn
            ' the reusable time editor on or off according to whether the stored AuthType is
            ' "Server".
            ChangeUserMethodEnabled()

            ' Validates the whole loaded setting against the baseline security settings. A failure
            ' marks the setting as an error and flags the affected rows.
            If CAuthSetting.Validator(m_DeviceInfo.DeviceData.Authentication.AuthSetting, _
                                       m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security, strErrorCode, strErrorItem, stcErrorItemList) = False Then
                '検証エラー
                m_DeviceInfo.DeviceData.Authentication.AuthSetting.EditFlag = EEditFlag.Error

                '全体メッセージ更新
                If strErrorCode <> "" Then
                    '共通のエラー項目判定処理に移行
                    intErrorIndex = GetErrorIndex()

                    ' A single error code applies to the setting as a whole. GetErrorIndex maps
                    ' the general auth-setting item to a row, and -1 means no listed row matches,
                    ' so nothing is marked.
                    If intErrorIndex <> -1 Then
                        With lstSetting
                            .Items(intErrorIndex).SubItems(COLUMN_STATUS).Text = CResource.GetResource("EditMode_Error", "", "")
                            .Items(intErrorIndex).SubItems(COLUMN_RESULT).Text = CResource.GetResource(strErrorCode, "", "")
                        End With
                    End If
                End If

                If stcErrorItemList IsNot Nothing Then
                    ' Each failing item is mapped to its row through the control's Tag. Its
                    ' message is taken from the matching element of strErrorItem.
                    For i As Integer = 0 To UBound(stcErrorItemList)
                        '共通のエラー項目判定処理に移行
                        intErrorIndex = GetErrorIndex(stcErrorItemList(i))

                        If intErrorIndex <> -1 Then
                            With lstSetting
                                .Items(intErrorIndex).SubItems(COLUMN_STATUS).Text = CResource.GetResource("EditMode_Error", "", "")
                                .Items(intErrorIndex).SubItems(COLUMN_RESULT).Text = CResource.GetResource(strErrorItem(i), "", "")
                            End With
                        End If
                    Next

                End If

                intErrorIndex = 0
                ' The tree is asked to refresh so that the setting's error state shows outside
                ' this view as well.
                m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False)
            End If

        End Sub

        ''' <summary>
        ''' Builds one list row for one editor. The status cell compares the control's current value
        ''' with the baseline value, and the value cell shows the control's display text. The row is
        ''' tagged with the enum member, and the control is tagged with the row's index. The control
        ''' must already hold its data, which is why ObjectToGUI calls SetData before InitForm.
        ''' </summary>
        Private Sub CreateViewSubItem(ByVal strName As String, ByVal enmType As TypeSetting)
            '表示部品データ取得
            Dim strNowData As String = GetDisplayData(enmType)
            '初期值データ取得
            Dim strDefaultData As String = GetDefaultData(enmType)
            '表示データ取得
            Dim strValue As String = GetDisplayValue(enmType)

            'ListViewに表示
            With lstSetting
                ' The item text becomes the status cell, at COLUMN_STATUS = 0. It is the update
                ' label when the current value differs from the default and blank otherwise.
                Dim ListViewItem As ListViewItem = .Items.Add(GetEditMode(strNowData, strDefaultData))
                With ListViewItem.SubItems
                    .Add(strName)    '<名称>
                    .Add(strValue)   '<値>
                    ' The result cell starts empty. Validation messages are written into it later.
                    .Add("")         '<処理結果> 

                End With
                ' The selection handler reads this Tag to decide which editor to show.
                ListViewItem.Tag = enmType
                ' The text colour shows whether the editor was enabled at the moment the row was
                ' created.
                Call SetForeColor(ListViewItem, enmType)

                With GetControl(enmType)
                    ' The index is stored as a string. Readers convert it with CInt to get back to
                    ' the row.
                    .Tag = myListIndex.ToString           'Controlにリストのインデックスを設定する
                    myListIndex += 1
                End With
            End With
        End Sub

        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' 文字色の変更
        ''' </summary>
        ''' <remarks></remarks>
        ''' <history>
        ''' </history>
        ''' -----------------------------------------------------------------------------
        Private Sub SetForeColor(ByVal objListViewItem As ListViewItem, ByVal enmType As TypeSetting)
            '項目の状態によって、文字色を設定する
            With objListViewItem
                ' Enabled editors are drawn in the normal window text colour and disabled ones in
                ' the dimmed control colour. This is the only visual sign of a disabled setting in
                ' the list.
                If GetControl(enmType).Enabled Then
                    .ForeColor = SystemColors.WindowText
                Else
                    .ForeColor = SystemColors.ControlDark
                End If
            End With
        End Sub

        '-------------------------------------------------------------------------------
        ' 機能   : Controlの有効/無効をセットする
        ' 返り値 : なし
        ' 機能説明: 
        ' 備考   :
        '-------------------------------------------------------------------------------
        Private Sub ChangeEnabled(ByVal enmType As TypeSetting, ByVal blnEnabled As Boolean)
            ' GetControl returns Nothing for noData, so this method must be given a member that
            ' has a control.
            With GetControl(enmType)
                .Enabled = blnEnabled
            End With
        End Sub

        '-------------------------------------------------------------------------------
        ' 機能   : Controlの有効/無効をセットする
        ' 返り値 : なし
        ' 機能説明: 
        ' 備考   :
        '-------------------------------------------------------------------------------
        Private Sub ChangeEnabled(ByVal enmType1 As TypeSetting, ByVal enmType2 As TypeSetting, _
                                                                 ByVal enmType3 As TypeSetting, _
                                                                 ByVal blnEnabled As Boolean)
            ' Sets the same enabled state on three editors in one call. The public user group uses
            ' this to switch its related controls together.
            With GetControl(enmType1)
                .Enabled = blnEnabled
            End With
            GetControl(enmType2).Enabled = blnEnabled
            GetControl(enmType3).Enabled = blnEnabled
        End Sub

        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' 編集モード取得
        ''' </summary>
        ''' <param name="strValue">値</param>
        ''' <returns>編集モード文字列</returns>
        ''' <remarks></remarks>
        ''' <history>
        ''' </history>
        ''' -----------------------------------------------------------------------------
        Private Function GetEditMode(ByVal strValue As String, ByVal strDefaultValue As String) As String
            Try
                ' This is a plain string comparison, so "10" and "010" count as different. If the
                ' resource lookup throws, the Catch leaves the row status blank.
                If strValue <> strDefaultValue Then
                    '更新
                    Return CResource.GetResource("EditMode_Update", "", "")
                Else
                    Return ""
                End If
            Catch ex As Exception
            End Try
            Return ""
        End Function

        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' 編集モード取得
        ''' </summary>
        ''' <param name="isDirty">変更有無</param>
        ''' <returns>編集モード文字列</returns>
        ''' <remarks></remarks>
        ''' <history>
        ''' </history>
        ''' -----------------------------------------------------------------------------
        Private Function GetEditMode(ByVal isDirty As Boolean) As String
            Try
                ' Same result as the string overload, but the caller decides whether a change
                ' happened.
                If isDirty Then
                    '更新
                    Return CResource.GetResource("EditMode_Update", "", "")
                Else
                    Return ""
                End If
            Catch ex As Exception
            End Try
            Return ""
        End Function

        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' 表示データ取得 
        ''' </summary>
        ''' <param name="enmType">取得するコントロール</param>
        ''' <returns>String()</returns>
        ''' <remarks></remarks>
        ''' <history></history>
        ''' -----------------------------------------------------------------------------
        Public Function GetDisplayData(ByVal enmType As TypeSetting) As String
            ' Returns the raw value used to detect a change, not the text shown to the user.
            ' CreateViewSubItem and DataChengedProcess compare it with GetDefaultData for the same
            ' member. The two results count as equal only when they produce the same string form.
            Dim strDisplayData As String = ""
            Select Case enmType
                Case MfpAuthSetting.TypeSetting.ctlCounterLimitAction
                    'カウンタ上限値到達時の動作
                    strDisplayData = ctlCounterLimitAction.GetValue()

                Case MfpAuthSetting.TypeSetting.ctlUserCounter
                    ' The user counter has no comparable value, so both this and the default are
                    ' "". Its row is therefore never marked as updated.
                    strDisplayData = ""

                Case MfpAuthSetting.TypeSetting.ctlConnect
                    'ユーザ認証と部門認証を連動する
                    strDisplayData = ctlConnect.GetValue()

                Case MfpAuthSetting.TypeSetting.ctlNotSpecify
                    '認証指定なしのプリントを許可する
                    strDisplayData = ctlNotSpecify.GetValue()

                Case MfpAuthSetting.TypeSetting.ctlUserMethod
                    'ユーザ認証
                    strDisplayData = ctlUserMethod.GetValue()

                Case MfpAuthSetting.TypeSetting.ctlUserList
                    '装置のパネルにユーザリストを表示する
                    strDisplayData = ctlUserList.GetValue()

                Case MfpAuthSetting.TypeSetting.ctlLogOut
                    'ログアウト確認画面を表示する
                    strDisplayData = ctlLogOut.GetValue()

                Case MfpAuthSetting.TypeSetting.ctlPublicFunc
                    'パブリックユーザー機能設定を行う
                    strDisplayData = ctlPublicFunc.GetValue()

                ' The public user value depends on the public function check box, so the same
                ' check state is passed here and in GetDefaultData to keep the comparison
                ' consistent.
                Case MfpAuthSetting.TypeSetting.ctlPublicUser
                    'パブリックユーザを許可する
                    strDisplayData = ctlPublicUser.GetValue(ctlPublicFunc.chkData_Acs.Checked)

                Case MfpAuthSetting.TypeSetting.ctlPublicEnabled
                    '出力許可(印刷)
                    strDisplayData = ctlPublicEnabled.GetValue()


                ' The box limit value is built with the enabled and disabled message texts.
                ' GetDefaultData builds its default in the same way.
                Case MfpAuthSetting.TypeSetting.ctlPublicBoxLimit
                    'パブリックの最大ボックス数制限を設定する
                    strDisplayData = ctlPublicBoxLimit.GetValue(m_ParameterInfo.EnabledMessage, m_ParameterInfo.DisabledMessage)

                Case MfpAuthSetting.TypeSetting.ctlADReusableTime
                    'AD認証プロトコルの再利用可能時間
                    strDisplayData = ctlADReusableTime.GetValue()

                Case MfpAuthSetting.TypeSetting.ctlUandTColorManage
                    'User&Track同時利用時のFC機能の色管理
                    strDisplayData = ctlUandTColorManage.GetValue()

                Case MfpAuthSetting.TypeSetting.ctlEnableHomeAddress
                    'Home宛先を有効にする
                    strDisplayData = ctlEnableHomeAddress.GetValue()

                Case MfpAuthSetting.TypeSetting.ctlSendAddressLimit
                    '送信宛先制限を有効にする
                    strDisplayData = ctlSendAddressLimit.GetValue()

            End Select

            Return strDisplayData
        End Function

        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' 初期表示データ取得 
        ''' </summary>
        ''' <param name="enmType">取得するコントロール</param>
        ''' <returns>String()</returns>
        ''' <remarks></remarks>
        ''' <history></history>
        ''' -----------------------------------------------------------------------------
        Private Function GetDefaultData(ByVal enmType As TypeSetting) As String
            ' The defaults come from DeviceDataB02, the baseline the edits are compared against.
            ' Boolean properties are turned into text by implicit conversion, so the editors'
            ' GetValue must return text in the same form for unchanged values to match.
            Dim strDefaultData As String = ""
            Dim DefaultdeviceAuth As UserAuth.CAuthSetting = m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting

            Select Case enmType
                Case MfpAuthSetting.TypeSetting.ctlCounterLimitAction
                    'カウンタ上限値到達時の動作
                    strDefaultData = DefaultdeviceAuth.CommonMode.LimitAction

                Case MfpAuthSetting.TypeSetting.ctlUserCounter
                    strDefaultData = ""

                ' A Boolean converted to a String gives "True" or "False".
                Case MfpAuthSetting.TypeSetting.ctlConnect
                    'ユーザ認証と部門認証を連動する
                    strDefaultData = DefaultdeviceAuth.TrackMode.IsWithUserAuthentication

                Case MfpAuthSetting.TypeSetting.ctlNotSpecify
                    '認証指定なしのプリントを許可する
                    strDefaultData = DefaultdeviceAuth.CommonMode.IsNoAuthPrintOn

                Case MfpAuthSetting.TypeSetting.ctlUserMethod
                    'ユーザ認証
                    strDefaultData = DefaultdeviceAuth.AuthMode.AuthType

                Case MfpAuthSetting.TypeSetting.ctlUserList
                    '装置のパネルにユーザリストを表示する
                    strDefaultData = DefaultdeviceAuth.AuthMode.IsListOn

                Case MfpAuthSetting.TypeSetting.ctlLogOut
                    'ログアウト確認画面を表示する
                    strDefaultData = DefaultdeviceAuth.CommonMode.IsLogoutDisplaySetting


                ' For the box limit, the control itself builds the default, using the same message
                ' texts as GetDisplayData.
                Case MfpAuthSetting.TypeSetting.ctlPublicBoxLimit
                    'パブリックの最大ボックス数制限を設定する
                    strDefaultData = ctlPublicBoxLimit.GetDefaultValue(m_ParameterInfo.EnabledMessage, m_ParameterInfo.DisabledMessage)

                Case MfpAuthSetting.TypeSetting.ctlPublicFunc
                    'パブリックユーザー機能設定を行う
                    strDefaultData = DefaultdeviceAuth.AuthMode.IsPublicUser

                ' The default list is built from the baseline login flag and function flags, but
                ' with the current public function check state, so toggling that check box alone
                ' does not make this row differ from its default.
                Case MfpAuthSetting.TypeSetting.ctlPublicUser
                    'パブリックユーザを許可する
                    strDefaultData = ctlPublicUser.CreateValueList(ctlPublicFunc.chkData_Acs.Checked, _
                                                                DefaultdeviceAuth.AuthMode.IsPublicUserDefaultLogin, _
                                                                DefaultdeviceAuth.PublicUserSetting.FunctionLimit.IsEnableCopy, _
                                                                DefaultdeviceAuth.PublicUserSetting.FunctionLimit.IsEnableScan, _
                                                                DefaultdeviceAuth.PublicUserSetting.FunctionLimit.IsEnableFaxSend, _
                                                                DefaultdeviceAuth.PublicUserSetting.FunctionLimit.IsEnableBox, _
                                                                DefaultdeviceAuth.PublicUserSetting.FunctionLimit.IsEnablePrint, _
                                                                DefaultdeviceAuth.PublicUserSetting.FunctionLimit.IsEnablePrintSend, _
                                                                DefaultdeviceAuth.PublicUserSetting.FunctionLimit.IsEnableScanToUsb, _
                                                                DefaultdeviceAuth.PublicUserSetting.FunctionLimit.IsEnableAddressManualInput)
                ' The default is built from the baseline colour print, black-and-white print and
                ' colour send values, in the same order that SetData and GetData use.
                Case MfpAuthSetting.TypeSetting.ctlPublicEnabled
                    '出力許可(印刷)
                    strDefaultData = ctlPublicEnabled.CreateValueList(DefaultdeviceAuth.PublicUserSetting.ColorPrint.Print, _
                                                                   DefaultdeviceAuth.PublicUserSetting.BwPrint.Print, _
                                                                   DefaultdeviceAuth.PublicUserSetting.ColorSend.Send)

                Case MfpAuthSetting.TypeSetting.ctlADReusableTime
                    'AD認証プロトコルの再利用可能時間
                    strDefaultData = DefaultdeviceAuth.AuthMode.ServerSetting.ActiveDirectoryTicket.ReusableTime

                Case MfpAuthSetting.TypeSetting.ctlUandTColorManage
                    'User&Track同時利用時のFC機能の色管理
                    strDefaultData = DefaultdeviceAuth.UserAndTrack.ColorManage

                Case MfpAuthSetting.TypeSetting.ctlEnableHomeAddress
                    'Home宛先を有効にする
                    strDefaultData = DefaultdeviceAuth.AuthMode.IsEnableHomeAddress

                Case MfpAuthSetting.TypeSetting.ctlSendAddressLimit
                    '送信宛先制限を有効にする
                    strDefaultData = DefaultdeviceAuth.AuthMode.IsSendAddressLimit

            End Select

            Return strDefaultData
        End Function

        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' 画面項目データ取得 
        ''' </summary>
        ''' <param name="enmType">取得するコントロール</param>
        ''' <returns>String()</returns>
        ''' <remarks></remarks>
        ''' <history></history>
        ''' -----------------------------------------------------------------------------
        Public Function GetDisplayValue(ByVal enmType As TypeSetting) As String

            ' Returns the text written to the value column. Several editors turn their state into
            ' text using on/off message pairs from the parameter object, and those pairs differ
            ' from setting to setting.
            Dim strValue As String = ""

            Select Case enmType
                Case MfpAuthSetting.TypeSetting.ctlCounterLimitAction
                    'カウンタ上限値到達時の動作
                    strValue = ctlCounterLimitAction.GetText()

                Case MfpAuthSetting.TypeSetting.ctlUserCounter
                    'ユーザカウンタ割当数
                    strValue = ctlUserCounter.GetText()

                ' The connect setting uses its own pair of messages instead of the general enabled
                ' and disabled ones.
                Case MfpAuthSetting.TypeSetting.ctlConnect
                    'ユーザ認証と部門認証を連動する
                    strValue = ctlConnect.GetText(m_ParameterInfo.ConnectEnabledMessage, m_ParameterInfo.ConnectDisabledMessage)

                Case MfpAuthSetting.TypeSetting.ctlNotSpecify
                    '認証指定なしのプリントを許可する
                    strValue = ctlNotSpecify.GetText(m_ParameterInfo.EnabledMessage, m_ParameterInfo.DisabledMessage)

                Case MfpAuthSetting.TypeSetting.ctlUserMethod
                    'ユーザー認証方式
                    strValue = ctlUserMethod.GetText()

                Case MfpAuthSetting.TypeSetting.ctlUserList
                    '装置のパネルにユーザリストを表示する
                    strValue = ctlUserList.GetText(m_ParameterInfo.EnabledMessage, m_ParameterInfo.DisabledMessage)

                Case MfpAuthSetting.TypeSetting.ctlLogOut
                    'ログアウト確認画面を表示する
                    strValue = ctlLogOut.GetText(m_ParameterInfo.ManageOnMessage, m_ParameterInfo.ManageOffMessage)

                Case MfpAuthSetting.TypeSetting.ctlPublicFunc
                    'パブリックユーザー機能設定を行う
                    strValue = ctlPublicFunc.GetText(m_ParameterInfo.EnabledMessage, m_ParameterInfo.DisabledMessage)

                Case MfpAuthSetting.TypeSetting.ctlPublicUser
                    'パブリックユーザを許可する
                    strValue = ctlPublicUser.GetText()

                Case MfpAuthSetting.TypeSetting.ctlPublicEnabled
                    '出力許可(印刷)
                    strValue = ctlPublicEnabled.GetText()

                Case MfpAuthSetting.TypeSetting.ctlPublicBoxLimit
                    'パブリックの最大ボックス数制限を設定する
                    strValue = ctlPublicBoxLimit.GetText(m_ParameterInfo.EnabledMessage, m_ParameterInfo.DisabledMessage)

                Case MfpAuthSetting.TypeSetting.ctlADReusableTime
                    'AD認証プロトコルの再利用可能時間
                    strValue = ctlADReusableTime.GetText()

                Case MfpAuthSetting.TypeSetting.ctlUandTColorManage
                    'User&Track同時利用時のFC機能の色管理
                    strValue = ctlUandTColorManage.GetText()

                Case MfpAuthSetting.TypeSetting.ctlEnableHomeAddress
                    'Home宛先を有効にする
                    strValue = ctlEnableHomeAddress.GetText(m_ParameterInfo.OnMessage, m_ParameterInfo.OffMessage)

                Case MfpAuthSetting.TypeSetting.ctlSendAddressLimit
                    '送信宛先制限を有効にする
                    strValue = ctlSendAddressLimit.GetText(m_ParameterInfo.LimitsMessage, m_ParameterInfo.NotLimitsMessage)
            End Select

            Return strValue
        End Function

        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' 画面項目コントロール取得 
        ''' </summary>
        ''' <param name="enmType">取得するコントロール</param>
        ''' <returns>Control</returns>
        ''' <remarks></remarks>
        ''' <history></history>
        ''' -----------------------------------------------------------------------------
        Public Function GetControl(ByVal enmType As TypeSetting) As Control

            ' Maps each enum member to its editor control. noData, or any value not listed, falls
            ' through to Nothing, so callers that use the result in a With block must pass a
            ' listed member.
            Select Case enmType
                Case MfpAuthSetting.TypeSetting.ctlCounterLimitAction
                    'カウンタ上限値到達時の動作
                    Return ctlCounterLimitAction

                Case MfpAuthSetting.TypeSetting.ctlUserCounter
                    'ユーザカウンタ割当数
                    Return ctlUserCounter

                Case MfpAuthSetting.TypeSetting.ctlConnect
                    'ユーザ認証と部門認証を連動する
                    Return ctlConnect

                Case MfpAuthSetting.TypeSetting.ctlNotSpecify
                    '認証指定なしのプリントを許可する
                    Return ctlNotSpecify

                Case MfpAuthSetting.TypeSetting.ctlUserMethod
                    'ユーザー認証方式
                    Return ctlUserMethod

                Case MfpAuthSetting.TypeSetting.ctlUserList
                    '装置のパネルにユーザリストを表示する
                    Return ctlUserList

                Case MfpAuthSetting.TypeSetting.ctlLogOut
                    'ログアウト確認画面を表示する
                    Return ctlLogOut

                Case MfpAuthSetting.TypeSetting.ctlPublicBoxLimit
                    'パブリックの最大ボックス数制限を設定する
                    Return ctlPublicBoxLimit

                Case MfpAuthSetting.TypeSetting.ctlPublicFunc
                    'パブリックユーザー機能設定を行う
                    Return ctlPublicFunc

                Case MfpAuthSetting.TypeSetting.ctlPublicUser
                    'パブリックユーザを許可する
                    Return ctlPublicUser

                Case MfpAuthSetting.TypeSetting.ctlPublicEnabled
                    '出力許可(印刷)
                    Return ctlPublicEnabled

                Case MfpAuthSetting.TypeSetting.ctlADReusableTime
                    'AD認証プロトコルの再利用可能時間
                    Return ctlADReusableTime

                Case MfpAuthSetting.TypeSetting.ctlUandTColorManage
                    'User&Track同時利用時のFC機能の色管理
                    Return ctlUandTColorManage

                Case MfpAuthSetting.TypeSetting.ctlEnableHomeAddress
                    'Home宛先を有効にする
                    Return ctlEnableHomeAddress

                Case MfpAuthSetting.TypeSetting.ctlSendAddressLimit
                    '送信宛先制限を有効にする
                    Return ctlSendAddressLimit

            End Select

            Return Nothing
        End Function
        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' コンボボックス初期化
        ''' </summary>
        ''' <remarks></remarks>
        ''' <history>
        ''' </history>
        ''' -----------------------------------------------------------------------------
        Private Sub InitCombo()

            ' The combo boxes must be filled before SetData so that the stored values can be
            ' selected.
            ctlCounterLimitAction.InitCombo(CAuthSetting.GetLimitActionItemList())   'カウンタ上限到達時
            ctlUserMethod.InitCombo(CAuthSetting.GetAuthTypeItemList())           'ユーザ認証
            ctlUandTColorManage.InitCombo(CAuthSetting.GetUserAndTrackColorManageItemList())  'モノカラー/2色管理設定
            ' The public output control holds three combo boxes, and each one is filled by name.
            ctlPublicEnabled.InitCombo(CAuthSetting.GetEnabledPrint(), "ColorPrint")
            ctlPublicEnabled.InitCombo(CAuthSetting.GetEnabledPrintK(), "BwPrint")
            ctlPublicEnabled.InitCombo(CAuthSetting.GetEnabledSend(), "ColorSend")

        End Sub

#End Region

#Region " Initialize ============================================="

        ''' <summary>
        ''' オブジェクトからGUIへのデータ設定処理
        ''' </summary>
        Private Sub ObjectToGUI()

            ' Copies DeviceData into the editors and builds the list when the authentication mode
            ' allows settings. Otherwise it loads the editors disabled and hides the settings
            ' area. After that, SimpleAuthenticateMode 0 shows the mode change button.
            Dim objDevice As CDeviceData = m_DeviceInfo.DeviceData
            Dim boolAuthTypeServer As Boolean

            Dim intUserBoxLimitinUse As Integer

            ' The mode label is set first, and the middle auth panel is hidden. Only the mode 5
            ' branch shows it again.
            lblSettingMode.Text = m_ParameterInfo.GetAuthModeDisplayExpression(objDevice.Authentication.AuthSetting)
            Call SetMiddleAuth(False)

            If m_ParameterInfo.DoAuthSetting(objDevice.Authentication.AuthSetting) Then


                SetSettingPanelVisible(True)

                'コンボボックス選択
                Call InitCombo()

                ' The user counter editor takes the whole authentication object, not just the auth
                ' setting.
                ctlUserCounter.SetData(objDevice.Authentication)

                With objDevice.Authentication.AuthSetting

                    '共通モード取得
                    With .CommonMode
                        ' The second argument of these SetData calls is the enabled state. True
                        ' here, compared with False in the branch without settings.
                        Call ctlCounterLimitAction.SetData(.LimitAction, True)     'カウンタ上限到達時
                        Call ctlNotSpecify.SetData(.IsNoAuthPrintOn, True)       '認証指定なしのプリントを許可する
                        Call ctlLogOut.SetData(.IsLogoutDisplaySetting, True)      'ログアウト確認画面を表示する

                    End With

                    '部門認証設定
                    With .TrackMode
                        Call ctlConnect.SetData(.IsWithUserAuthentication, True)        'ユーザ認証と部門認証を連動する
                    End With

                    'ユーザ認証設定
                    With .AuthMode
                        ' boolAuthTypeServer receives the server flag, but the reusable time
                        ' editor's enabled state below is decided by comparing AuthType with
                        ' "Server".
                        boolAuthTypeServer = .IsAuthTypeServer
                        Call ctlUserMethod.SetData(.AuthType, True)                  'ユーザー認証方式

                        Call ctlUserList.SetData(.IsListOn, True)                    '装置のパネルにユーザリストを表示する
                    End With

                    ' Counts the public boxes already in use. The box limit editor gets this
                    ' count, and DataChengedProcess later rejects limits below it.
                    intUserBoxLimitinUse = CUser.GetPublicBoxCount(m_DeviceInfo.DeviceDataB02.DeviceBox.UserBoxList, m_ParameterInfo.IsAuthTypeServer(m_DeviceInfo))
                    'AD認証プロトコルの再利用可能
                    If m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "Server" Then
                        ' The reusable time editor is enabled only when the stored AuthType is
                        ' "Server".
                        Call ctlADReusableTime.SetData(.AuthMode.ServerSetting.ActiveDirectoryTicket.ReusableTime, True)
                    Else
                        Call ctlADReusableTime.SetData(.AuthMode.ServerSetting.ActiveDirectoryTicket.ReusableTime, False)
                    End If

                    'Home宛先を有効にする
                    '送信宛先制限を有効にする
                    With .AuthMode
                        Call ctlEnableHomeAddress.SetData(.IsEnableHomeAddress, True)
                        Call ctlSendAddressLimit.SetData(.IsSendAddressLimit, True)
                    End With

                    'User&Track同時利用時のFC機能の色管理
                    With .UserAndTrack
                        Call ctlUandTColorManage.SetData(.ColorManage, True)
                    End With

                    '// パブリックユーザーを許可する
                    '// パブリックユーザー機能設定
                    '//出力許可(印刷)
                    '//パブリックユーザーログイン
                    '//パブリックユーザーのボックス数制限 
                    Dim models As UserAuth.CAuthSetting.EAuthModeSimple = m_DeviceInfo.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode
                    ' Both branches load the public user editors from the same data. The box
                    ' limit, public user and public output editors are then enabled according to
                    ' the public function check box.
                    Select Case models
                        Case UserAuth.CAuthSetting.EAuthModeSimple.UserAuth

                            Call ctlPublicFunc.SetData(.AuthMode.IsPublicUser)    'パブリックユーザー機能設定
                            Call ctlPublicUser.SetData(.PublicUserSetting, True, .AuthMode.IsPublicUserDefaultLogin)            'パブリックユーザを許可する
                            Call ctlPublicEnabled.SetData(.PublicUserSetting.ColorPrint.Print, _
                                                           .PublicUserSetting.BwPrint.Print, _
                                                           .PublicUserSetting.ColorSend.Send, _
                                                           .AuthMode.IsPublicUser)      '出力許可(印刷)
                            Call ctlPublicBoxLimit.SetData(.PublicUserSetting.BoxNumberLimit, intUserBoxLimitinUse, True)   '設定する

                            ' The box limit, public user and output editors follow the public
                            ' function check box, so they start disabled when that box is off.
                            Call ChangeEnabled(MfpAuthSetting.TypeSetting.ctlPublicBoxLimit, MfpAuthSetting.TypeSetting.ctlPublicUser, MfpAuthSetting.TypeSetting.ctlPublicEnabled, _
                                                ctlPublicFunc.DataCheck)

                        Case Else
                            Call ctlPublicFunc.SetData(.AuthMode.IsPublicUser)    'パブリックユーザー機能設定
                            Call ctlPublicUser.SetData(.PublicUserSetting, True, .AuthMode.IsPublicUserDefaultLogin)            'パブリックユーザを許可する
                            Call ctlPublicEnabled.SetData(.PublicUserSetting.ColorPrint.Print, _
                                                           .PublicUserSetting.BwPrint.Print, _
                                                           .PublicUserSetting.ColorSend.Send, _
                                                           .AuthMode.IsPublicUser)      '出力許可(印刷)
                            Call ctlPublicBoxLimit.SetData(.PublicUserSetting.BoxNumberLimit, intUserBoxLimitinUse, True)   '設定する

                            Call ChangeEnabled(MfpAuthSetting.TypeSetting.ctlPublicBoxLimit, MfpAuthSetting.TypeSetting.ctlPublicUser, MfpAuthSetting.TypeSetting.ctlPublicEnabled, _
                                                ctlPublicFunc.DataCheck)
                    End Select
                End With

                'フォームの初期化
                Call InitForm()
                If ctlPublicUser.DataCheck AndAlso m_ParameterInfo.DoUserSetting(m_DeviceInfo.DeviceData.Authentication.AuthSetting) Then
                    Dim UserBoxLimit As CUserBoxLimit = New CUserBoxLimit
                    ctlPublicBoxLimit.GetData(UserBoxLimit)
                    Dim blnIsLimitOn As Boolean = UserBoxLimit.IsLimitOn
                End If

                ' Handlers are attached only after all SetData calls and rows exist. If an initial
                ' load raises DataChanged, DataChengedProcess is not reached before the row Tags
                ' are set.
                AddHandlerProcess()
                ' Selecting the first row raises SelectedIndexChanged, which shows that row's
                ' editor. There is always a row to select because InitForm always adds the
                ' reusable time row.
                lstSetting.Items(0).Selected = True
            Else

                ' When settings do not apply, the editors are still loaded, but with enabled set
                ' to False, and no rows or handlers are created.
                intUserBoxLimitinUse = CUser.GetPublicBoxCount(m_DeviceInfo.DeviceDataB02.DeviceBox.UserBoxList, m_ParameterInfo.IsAuthTypeServer(m_DeviceInfo))

                With objDevice.Authentication.AuthSetting
                    Call ctlUserList.SetData(.AuthMode.IsListOn, False)
                    Call ctlADReusableTime.SetData(.AuthMode.ServerSetting.ActiveDirectoryTicket.ReusableTime, False)
                    Call ctlPublicUser.SetData(.PublicUserSetting, False, .AuthMode.IsPublicUserDefaultLogin)
                    Call ctlPublicBoxLimit.SetData(.PublicUserSetting.BoxNumberLimit, intUserBoxLimitinUse, False)
                    Call ctlEnableHomeAddress.SetData(.AuthMode.IsEnableHomeAddress, False)
                    Call ctlSendAddressLimit.SetData(.AuthMode.IsSendAddressLimit, False)
                End With

                ' Mode 5 hides the settings area, shows the middle auth server panel and replaces
                ' the mode label with its own resource text.
                If m_DeviceInfo.DeviceData.Authentication.AuthSetting().SimpleAuthenticateMode = 5 Then
                    SetSettingPanelVisible(False)
                    Call SetMiddleAuth(True)
                    lblSettingMode.Text = CResource.GetResource("AuthModeSimple_MiddleAuthServer", "", "")
                Else
                    SetSettingPanelVisible(False)
                End If
            End If

            ' Mode 0 shows the mode change button panel and refreshes the tree. Every other mode
            ' hides the button panel.
            If m_DeviceInfo.DeviceData.Authentication.AuthSetting().SimpleAuthenticateMode = 0 Then
                pnlModeButton.Visible = True
                m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False)
            Else
                pnlModeButton.Visible = False
            End If

        End Sub


        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' 設定部分の表示
        ''' </summary>
        ''' <param name="blnVisible"></param>
        ''' <remarks></remarks>
        ''' <history>
        ''' </history>
        ''' -----------------------------------------------------------------------------
        Private Sub SetSettingPanelVisible(ByVal blnVisible As Boolean)

            ' Hides or shows the detail panel, splitter, title and list together, so the settings
            ' area never appears half visible.
            pnlDetail.Visible = blnVisible
            Splitter1.Visible = blnVisible
            lblTitle_Acs.Visible = blnVisible
            lstSetting.Visible = blnVisible

        End Sub

        ''' <summary>
        ''' Docking is applied on every call, whether the panel is being shown or hidden.
        ''' </summary>
        Private Sub SetMiddleAuth(ByVal pVisible As Boolean)
            pnlMiddle.Visible = pVisible
            pnlMiddle.Dock = DockStyle.Fill
            ctlMiddleAuthServer.Dock = DockStyle.Fill
        End Sub
        ''' <summary>
        ''' GUI情報からオブジェクトへのデータ設定処理
        ''' </summary>
        Private Sub GUIToObject(ByVal objAuthSetting As UserAuth.CAuthSetting)

            ' Writes every editor back into the given setting. The connect value is written only
            ' for combined user and track mode, and the user method only when user settings apply.
            ' All other values are written in every mode, even when their rows were never added.
            With objAuthSetting
                With .CommonMode
                    Call ctlCounterLimitAction.GetData(.LimitAction)    'カウンタ上限到達時
                    Call ctlNotSpecify.GetData(.IsNoAuthPrintOn)        '認証指定なしのプリントを許可する
                    Call ctlLogOut.GetData(.IsLogoutDisplaySetting)     'ログアウト確認画面を表示する

                End With

                'トラック
                If CAuthSetting.IsUserAuthAndTrack(m_DeviceInfo.DeviceData.Authentication.AuthSetting) Then
                    ' This condition matches the one InitForm uses to add the connect row.
                    With .TrackMode
                        Call ctlConnect.GetData(.IsWithUserAuthentication)        'ユーザ認証と部門認証を連動する
                    End With
                End If

                'ユーザー
                If m_ParameterInfo.DoUserSetting(m_DeviceInfo.DeviceData.Authentication.AuthSetting) Then
                    ' The user method is written only in user modes, so in other modes the stored
                    ' AuthType keeps its value.
                    With .AuthMode
                        Call ctlUserMethod.GetData(.AuthType)               'ユーザー認証方式
                    End With
                End If

                With .AuthMode
                    Call ctlUserList.GetData(.IsListOn)               '装置のパネルにユーザリストを表示する
                End With

                'パブリックユーザー関連
                'パブリックユーザー機能設定
                'パブリックユーザーを許可する
                'パブリックユーザーのボックス数制限
                With .AuthMode
                    Call ctlPublicFunc.GetData(.IsPublicUser)          'パブリックユーザー機能設定
                End With

                ' Writes the public user setting and the default login flag together, the reverse
                ' of the SetData call in ObjectToGUI.
                Call ctlPublicUser.GetData(.PublicUserSetting, .AuthMode.IsPublicUserDefaultLogin)        'パブリックユーザを許可する

                With .PublicUserSetting
                    ' These arguments must be in the same order as ctlPublicEnabled.SetData:
                    ' colour print, black-and-white print, colour send.
                    Call ctlPublicEnabled.GetData(.ColorPrint.Print, .BwPrint.Print, .ColorSend.Send)    '出力許可(印刷)
                    Call ctlPublicBoxLimit.GetData(.BoxNumberLimit)    'パブリックの最大ボックス数制限を設定する

                End With

                'AD認証プロトコルの再利用可能時間
                Call ctlADReusableTime.GetData(.AuthMode.ServerSetting.ActiveDirectoryTicket.ReusableTime)

                'User&Track同時利用時のFC機能の色管理
                With .UserAndTrack
                    Call ctlUandTColorManage.GetData(.ColorManage)    '色管理の取得
                End With

                '//Home宛先を有効にする
                With .AuthMode
                    Call ctlEnableHomeAddress.GetData(.IsEnableHomeAddress)
                    Call ctlSendAddressLimit.GetData(.IsSendAddressLimit) '送信宛先制限を有効にする
                End With

            End With

        End Sub

#End Region

#Region " Form Control Event ====================================="

        ''' <summary>
        ''' フォームロード処理
        ''' </summary>
        Private Sub MfpAuthSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
            'データセット
            Call Me.ObjectToGUI()

        End Sub

        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' 詳細設定切替
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        ''' <history>
        ''' </history>
        ''' -----------------------------------------------------------------------------
        Private Sub lstSetting_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSetting.SelectedIndexChanged
            ' The row Tag holds a TypeSetting member. Storing it in an Integer and matching it
            ' against the enum works because enum members are integers.
            Dim enmType As Integer

            ' When the selection is cleared, the count is 0 and nothing changes, so the last shown
            ' editor stays visible.
            If lstSetting.SelectedIndices.Count > 0 Then
                'すべて隠す
                Call Me.AllOff()

                'クリックされたアイテムによって表示コントロールを変更する
                enmType = lstSetting.Items(lstSetting.SelectedIndices(0)).Tag   '数値を入力

                ' Each case makes exactly one editor visible. Together with AllOff just before,
                ' this keeps a single editor in the detail panel.
                Select Case enmType
                    Case TypeSetting.ctlCounterLimitAction 'カウンタ上限到達時
                        ctlCounterLimitAction.Visible = True  '表示
                    Case TypeSetting.ctlUserCounter 'ユーザカウンタ数
                        ctlUserCounter.Visible = True '表示
                    Case TypeSetting.ctlConnect ' ユーザ認証と部門認証を連動する
                        ctlConnect.Visible = True  '表示
                    Case TypeSetting.ctlNotSpecify ' 認証指定なしのプリントを許可する
                        ctlNotSpecify.Visible = True  '表示
                    Case TypeSetting.ctlUserMethod ' ユーザー認証方式
                        ctlUserMethod.Visible = True  '表示
                    Case TypeSetting.ctlUserList ' 装置のパネルにユーザリストを表示する
                        ctlUserList.Visible = True  '表示
                    Case TypeSetting.ctlLogOut ' ログアウト確認画面を表示する
                        ctlLogOut.Visible = True  '表示
                    Case TypeSetting.ctlPublicFunc
                        ctlPublicFunc.Visible = True  '表示
                    Case TypeSetting.ctlPublicUser
                        ctlPublicUser.Visible = True  '表示
                    Case TypeSetting.ctlPublicEnabled
                        ctlPublicEnabled.Visible = True  '表示
                    Case TypeSetting.ctlPublicBoxLimit
                        ctlPublicBoxLimit.Visible = True  '表示
                    Case TypeSetting.ctlADReusableTime
                        ctlADReusableTime.Visible = True  '表示
                    Case TypeSetting.ctlUandTColorManage
                        ctlUandTColorManage.Visible = True  '表示
                    Case TypeSetting.ctlEnableHomeAddress
                        ctlEnableHomeAddress.Visible = True  '表示
                    Case TypeSetting.ctlSendAddressLimit
                        ctlSendAddressLimit.Visible = True  '表示

                End Select
            End If

        End Sub

#End Region

#Region " Initialize Form ========================================"

        ''' <summary>
        ''' Disables the user method editor when the device's server setting does not allow it or
        ''' the device is managed from a local file. This method never enables it again. The
        ''' reusable time rule is applied only when user settings apply.
        ''' </summary>
        Private Sub ChangeUserMethodEnabled()
            '認証モードがサーバー認証方式が無効なら、
            If (m_ParameterInfo.DoServerSetting(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting) = False _
             Or m_DeviceManagementInfo.IsLocalFileManagement = True) Then
                ChangeEnabled(MfpAuthSetting.TypeSetting.ctlUserMethod, False)
            End If

            If (m_ParameterInfo.DoUserSetting(m_DeviceInfo.DeviceData.Authentication.AuthSetting)) Then
                ChangeEnableADReusableTime()
            End If
        End Sub
        ''' <summary>
        ''' Enables the reusable time editor only when the stored AuthType is "Server". The user
        ''' method handler applies the same rule, but to the editor's current value.
        ''' </summary>
        Private Sub ChangeEnableADReusableTime()
            If m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "Server" Then
                ChangeEnabled(MfpAuthSetting.TypeSetting.ctlADReusableTime, True)
            Else
                ChangeEnabled(MfpAuthSetting.TypeSetting.ctlADReusableTime, False)
            End If

        End Sub

#End Region

#Region " Control Visible ========================================"

        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' コントロールを隠す
        ''' </summary>
        ''' <remarks></remarks>
        ''' <history>
        ''' </history>
        ''' -----------------------------------------------------------------------------
        Private Sub AllOff()
            ' Hides every editor, including those that have no row. The selection handler calls
            ' this before showing one.
            ctlCounterLimitAction.Visible = False   'カウンタ上限到達時の動作
            ctlUserCounter.Visible = False   'ユーザカウンタ数
            ctlConnect.Visible = False  ' ユーザ認証と部門認証を連動する
            ctlNotSpecify.Visible = False  ' 認証指定なしのプリントを許可する
            ctlUserMethod.Visible = False ' ユーザー認証方式
            ctlUserList.Visible = False ' ユーザリストを表示する
            ctlLogOut.Visible = False ' ログアウト確認画面を表示する
            ctlPublicBoxLimit.Visible = False
            ctlPublicFunc.Visible = False
            ctlPublicUser.Visible = False
            ctlPublicEnabled.Visible = False
            ctlADReusableTime.Visible = False
            ctlUandTColorManage.Visible = False
            ctlEnableHomeAddress.Visible = False
            ctlSendAddressLimit.Visible = False

        End Sub

#End Region

#Region "イベントハンドラーの追加処理"

        ''' <summary>
        ''' These handlers are attached once, from ObjectToGUI. Each one calls DataChengedProcess
        ''' with its control's row index.
        ''' </summary>
        Private Sub AddHandlerProcess()
            AddHandler ctlCounterLimitAction.DataChanged, AddressOf ctlCounterLimitAction_DataChanged
            AddHandler ctlConnect.DataChanged, AddressOf ctlConnect_DataChanged
            AddHandler ctlNotSpecify.DataChanged, AddressOf ctlNotSpecify_DataChanged
            AddHandler ctlUserMethod.DataChanged, AddressOf ctlUserMethod_DataChanged
            AddHandler ctlUserList.DataChanged, AddressOf ctlUserList_DataChanged
            AddHandler ctlLogOut.DataChanged, AddressOf ctlLogOut_DataChanged
            AddHandler ctlPublicFunc.DataChanged, AddressOf ctlPublicFunc_DataChanged
            AddHandler ctlPublicUser.DataChanged, AddressOf ctlPublicUser_DataChanged
            AddHandler ctlPublicEnabled.DataChanged, AddressOf ctlPublicEnabled_DataChanged
            AddHandler ctlPublicBoxLimit.DataChanged, AddressOf ctlPublicBoxLimit_DataChanged
            AddHandler ctlADReusableTime.DataChanged, AddressOf ctlADReusableTime_DataChanged
            AddHandler ctlUandTColorManage.DataChanged, AddressOf ctlUandTColorManage_DataChanged
            AddHandler ctlEnableHomeAddress.DataChanged, AddressOf ctlEnableHomeAddress_DataChanged
            AddHandler ctlSendAddressLimit.DataChanged, AddressOf ctlSendAddressLimit_DataChanged
        End Sub

        ''' <summary>
        ''' Detaches exactly the set attached by AddHandlerProcess, so the two lists must be changed
        ''' together.
        ''' </summary>
        Private Sub RemoveHandlerProcess()
            RemoveHandler ctlCounterLimitAction.DataChanged, AddressOf ctlCounterLimitAction_DataChanged
            RemoveHandler ctlConnect.DataChanged, AddressOf ctlConnect_DataChanged
            RemoveHandler ctlNotSpecify.DataChanged, AddressOf ctlNotSpecify_DataChanged
            RemoveHandler ctlUserMethod.DataChanged, AddressOf ctlUserMethod_DataChanged
            RemoveHandler ctlUserList.DataChanged, AddressOf ctlUserList_DataChanged
            RemoveHandler ctlLogOut.DataChanged, AddressOf ctlLogOut_DataChanged
            RemoveHandler ctlPublicFunc.DataChanged, AddressOf ctlPublicFunc_DataChanged
            RemoveHandler ctlPublicUser.DataChanged, AddressOf ctlPublicUser_DataChanged
            RemoveHandler ctlPublicEnabled.DataChanged, AddressOf ctlPublicEnabled_DataChanged
            RemoveHandler ctlPublicBoxLimit.DataChanged, AddressOf ctlPublicBoxLimit_DataChanged
            RemoveHandler ctlADReusableTime.DataChanged, AddressOf ctlADReusableTime_DataChanged
            RemoveHandler ctlUandTColorManage.DataChanged, AddressOf ctlUandTColorManage_DataChanged
            RemoveHandler ctlEnableHomeAddress.DataChanged, AddressOf ctlEnableHomeAddress_DataChanged
            RemoveHandler ctlSendAddressLimit.DataChanged, AddressOf ctlSendAddressLimit_DataChanged
        End Sub

#End Region

#Region "イベントハンドラー処理"

        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' 状態フラグを変更可能かどうか
        ''' </summary>
        ''' <returns>True(変更可能)/False(変更不可)</returns>
        ''' <remarks></remarks>
        ''' <history>
        ''' </history>
        ''' -----------------------------------------------------------------------------
        Private Function CanChangeFlag() As Boolean

            ' Returns True while the box limit has never been edited. After that, it returns False
            ' only when public users are on and user settings apply, so a recorded box-limit flag
            ' is not overwritten by other edits.
            If PublicUserBoxLimitFlag = EEditFlag.all Then
                '一度も編集されていない場合
                Return True
            End If

            ' Reaching this point means the flag is no longer all, so the inner check holds
            ' whenever the outer condition does.
            If m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.IsPublicUser AndAlso m_ParameterInfo.DoUserSetting(m_DeviceInfo.DeviceData.Authentication.AuthSetting) Then
                'ユーザ認証の条件を満たしている場合

                If PublicUserBoxLimitFlag <> EEditFlag.all Then
                    Return False
                End If
            End If

            Return True

        End Function

        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' デバイス設定変更通知
        ''' </summary>
        ''' <param name="intListIndex">Listのインデックス 開始：0</param>
        ''' <param name="enmType">変更されコントロールタイプ</param>
        ''' <remarks></remarks>
        ''' <history>
        ''' </history>
        ''' -----------------------------------------------------------------------------
        Private Sub DataChengedProcess(ByVal intListIndex As Integer, _
                                       ByVal enmType As TypeSetting, _
                                       Optional ByVal IsNeedAllValidate As Boolean = True)

            ' Handles an edit to the row at intListIndex. It writes the editors into DeviceData,
            ' then validates: with box-limit rules for the box limit and with
            ' CAuthSetting.Validator for everything else. It refreshes the row's cells and error
            ' marks, derives the setting's EditFlag from the status of every row, and refreshes
            ' the tree. Chained calls pass IsNeedAllValidate False so that the device-wide
            ' validation runs only in the final call.
            Dim intErrorIndex As Integer
            Dim strDefaultData As String
            Dim strNowData As String

            Dim strErrorCode As String = ""
            Dim strErrorItem As String() = Nothing
            Dim stcErrorItemList As Fixed.AUTH_SETTING() = Nothing
            ' -1 means no row is to be marked with the general error. GUIToObject then copies
            ' every editor into DeviceData before any check reads it.
            intErrorIndex = -1

            'GUIからオブジェクトへ
            Call Me.GUIToObject(m_DeviceInfo.DeviceData.Authentication.AuthSetting)

            Dim modeListCount As Integer
            Dim index As Integer
            '「ユーザー」の場合
            If enmType = TypeSetting.ctlPublicBoxLimit Then
                ' The box-limit rules apply only when public users are on and either user or track
                ' settings apply. Otherwise no EditFlag change happens in this branch.
                If m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.IsPublicUser = True Then
                    If m_ParameterInfo.DoUserSetting(m_DeviceInfo.DeviceData.Authentication.AuthSetting) _
                         OrElse m_ParameterInfo.DoTrackSetting(m_DeviceInfo.DeviceData.Authentication.AuthSetting) Then
                        ' When the limit is on, the entered number is checked. When it is off, the
                        ' result depends on the baseline.
                        If m_DeviceInfo.DeviceData.Authentication.AuthSetting.PublicUserSetting.BoxNumberLimit.IsLimitOn = True Then
                            With m_DeviceInfo.DeviceData.Authentication.AuthSetting.PublicUserSetting.BoxNumberLimit
                                ' Inside this block IsLimitOn is True, so this matches when the
                                ' baseline has the limit off. Turning the limit on counts as a
                                ' change and sets Empty.
                                If .IsLimitOn = (Not m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.BoxNumberLimit.IsLimitOn) Then
                                    m_DeviceInfo.DeviceData.Authentication.AuthSetting.EditFlag = EEditFlag.Empty
                                End If

                                ' The limit may not be lower than the number of public boxes
                                ' already in use on the device.
                                modeListCount = CUser.GetPublicBoxCount(m_DeviceInfo.DeviceDataB02.DeviceBox.UserBoxList, m_ParameterInfo.IsAuthTypeServer(m_DeviceInfo))
                                '数値変換できないまたはパターン一致しない場合、エラー
                                If IsNumeric(.Limit) = False Then
                                    ' The checks run in order and stop at the first failure. For
                                    ' example, with 3 boxes in use: "abc" fails IsNumeric, "1.5"
                                    ' passes IsNumeric but fails the integer pattern, "2" is below
                                    ' the count, "1001" is above the fixed maximum of 1000, and
                                    ' "5" passes.
                                    strErrorCode = "ValidateError_InputNumeric"
                                ElseIf chkPattern(.Limit, "[-]?[0-9]+[0-9]*") = False Then
                                    strErrorCode = "ValidateError_InputNumeric"
                                ElseIf CInt(.Limit) < modeListCount Then
                                    strErrorCode = "ValidateError_InputArea"
                                ElseIf CInt(.Limit) > 1000 Then    '最大数の上限は読み出せないのでハードコードで記述
                                    strErrorCode = "ValidateError_InputArea"
                                End If

                                '値エラーの場合
                                If strErrorCode <> "" Then
                                    ' A value error marks the edited row itself as the error row.
                                    intErrorIndex = intListIndex
                                    m_DeviceInfo.DeviceData.Authentication.AuthSetting.EditFlag = EEditFlag.Error

                                ElseIf SettingValueEquals() Then
                                    ' If the setting now equals the baseline, the baseline's
                                    ' EditFlag is copied. Otherwise the setting is marked Empty as
                                    ' changed.
                                    m_DeviceInfo.DeviceData.Authentication.AuthSetting.EditFlag = m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.EditFlag
                                Else
                                    m_DeviceInfo.DeviceData.Authentication.AuthSetting.EditFlag = EEditFlag.Empty
                                End If

                                ' The result is recorded so that CanChangeFlag can protect it
                                ' during later edits of other rows.
                                Me.PublicUserBoxLimitFlag = m_DeviceInfo.DeviceData.Authentication.AuthSetting.EditFlag

                            End With
                        Else

                            ' With the limit off, the setting counts as changed when the baseline
                            ' had it on.
                            If m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.BoxNumberLimit.IsLimitOn = True Then
                                m_DeviceInfo.DeviceData.Authentication.AuthSetting.EditFlag = EEditFlag.Empty
                            Else
                                If m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.IsPublicUser.Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.IsPublicUser) = False Then
                                    ' If the public user flag differs from the baseline, turning
                                    ' public users on under security level "High" is an error. Any
                                    ' other difference counts as changed.
                                    If m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.IsPublicUser = True AndAlso m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security.SecurityLevel = "High" Then
                                        m_DeviceInfo.DeviceData.Authentication.AuthSetting.EditFlag = EEditFlag.Error
                                    Else
                                        m_DeviceInfo.DeviceData.Authentication.AuthSetting.EditFlag = EEditFlag.Empty
                                    End If
                                ElseIf Me.PublicUserBoxLimitFlag <> EEditFlag.all AndAlso m_DeviceInfo.DeviceData.Authentication.AuthSetting.Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting) Then
                                    ' If the box limit was edited earlier and the whole setting is
                                    ' back to the baseline, the flag returns to all.
                                    m_DeviceInfo.DeviceData.Authentication.AuthSetting.EditFlag = EEditFlag.all
                                End If
                            End If
                            Me.PublicUserBoxLimitFlag = m_DeviceInfo.DeviceData.Authentication.AuthSetting.EditFlag
                        End If

                    End If

                End If

            ElseIf CAuthSetting.Validator(m_DeviceInfo.DeviceData.Authentication.AuthSetting, _
                                       m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security, strErrorCode, strErrorItem, stcErrorItemList) Then

                ' Validation passed. The flag is set from the baseline when the values are equal,
                ' or to Empty when they differ, but only if CanChangeFlag allows it. This keeps a
                ' box-limit result from being overwritten.
                If SettingValueEquals() Then
                    If CanChangeFlag() Then
                        m_DeviceInfo.DeviceData.Authentication.AuthSetting.EditFlag = m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.EditFlag
                    End If
                ElseIf CanChangeFlag() Then
                    m_DeviceInfo.DeviceData.Authentication.AuthSetting.EditFlag = EEditFlag.Empty
                End If
            Else
                '検証エラー
                m_DeviceInfo.DeviceData.Authentication.AuthSetting.EditFlag = EEditFlag.Error
                '全体メッセージ更新
                If strErrorCode <> "" Then
                    '共通のエラー項目判定処理に移行
                    intErrorIndex = GetErrorIndex()
                End If
            End If

            With lstSetting
                ' Rows exist only when InitForm ran. intListIndex must be a valid row index,
                ' because the cells are indexed without a range check.
                If .Items.Count > 0 Then
                    '次に処理結果を表示（最新化）
                    .Items(intListIndex).SubItems(COLUMN_STATUS).Text = ""
                    ' The status and result cells are cleared and the value cell is refreshed
                    ' first. The error and update checks below then set them again.
                    .Items(intListIndex).SubItems(COLUMN_VALUE).Text = GetDisplayValue(enmType)
                    .Items(intListIndex).SubItems(COLUMN_RESULT).Text = ""


                    '文字色の取得
                    Call SetForeColor(.Items(intListIndex), enmType)

                    '先に全体で行う
                    If stcErrorItemList IsNot Nothing Then
                        ' Errors from the validator are applied to all rows, not only the edited
                        ' one, because a change in one setting can make a different item fail.
                        For i As Integer = 0 To UBound(stcErrorItemList)
                            '共通のエラー項目判定処理に移行
                            index = GetErrorIndex(stcErrorItemList(i))

                            If index <> -1 Then
                                .Items(index).SubItems(COLUMN_STATUS).Text = CResource.GetResource("EditMode_Error", "", "")
                                .Items(index).SubItems(COLUMN_RESULT).Text = CResource.GetResource(strErrorItem(i), "", "")
                                ' The public user row is recognised by its item text, which must
                                ' equal the public user column resource.
                                If (.Items(index).SubItems(COLUMN_ITEM).Text = CResource.GetResource("ColumnName_PublicUser", "", "")) Then
                                    If (GetControl(MfpAuthSetting.TypeSetting.ctlPublicBoxLimit).Enabled = True) Then
                                        '最大数の上限値を変更した後に別のタブへ移り
                                        'もう一度最大数制限タブへ移動すると、Enabledが本来の状態より小さいところで止まっている為
                                        '枠を通る。その為、ここの処理を追加する(2013/04/18)
                                        Call ChangeEnabled(MfpAuthSetting.TypeSetting.ctlPublicBoxLimit, MfpAuthSetting.TypeSetting.ctlPublicUser, MfpAuthSetting.TypeSetting.ctlPublicEnabled, False)
                                    End If
                                End If
                            End If
                        Next

                    End If

                    '全体メッセージ更新
                    If intErrorIndex <> -1 Then
                        ' The general error code goes to the row that GetErrorIndex found, or to
                        ' the edited row for a box-limit value error.
                        .Items(intErrorIndex).SubItems(COLUMN_STATUS).Text = CResource.GetResource("EditMode_Error", "", "")
                        .Items(intErrorIndex).SubItems(COLUMN_RESULT).Text = CResource.GetResource(strErrorCode, "", "")
                    End If

                    ' The update status is reconsidered only for a row that did not just get an
                    ' error, so an error mark is never replaced by the update label.
                    If intErrorIndex <> intListIndex AndAlso .Items(intListIndex).SubItems(COLUMN_STATUS).Text <> CResource.GetResource("EditMode_Error", "", "") Then
                        '初期値
                        strDefaultData = GetDefaultData(enmType)
                        '現在値
                        strNowData = GetDisplayData(enmType)

                        ' A row counts as updated only when its value differs from the default and
                        ' its editor is enabled. A disabled editor always gets a blank status.
                        If strDefaultData <> strNowData And GetControl(enmType).Enabled = True Then
                            .Items(intListIndex).SubItems(COLUMN_STATUS).Text = CResource.GetResource("EditMode_Update", "", "")
                        ElseIf GetControl(enmType).Enabled = False Then
                            .Items(intListIndex).SubItems(COLUMN_STATUS).Text = ""
                        End If

                        ' With public users off, the box limit row never shows as updated,
                        ' whatever its value.
                        If enmType = TypeSetting.ctlPublicBoxLimit And m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.IsPublicUser = False Then
                            .Items(intListIndex).SubItems(COLUMN_STATUS).Text = ""
                        End If

                    End If
                End If
            End With

            With m_DeviceInfo.DeviceData.Authentication
                Dim hasError As Boolean = False
                Dim haschanged As Boolean = False
                Dim j As Integer = 0
                ' Derives the setting's flag from the status of every row. For example, statuses
                ' "", Update, Error give Error (the loop stops at the first error), "", Update
                ' gives Empty, and all blank gives all. This overrides the flag chosen above.
                If lstSetting.Items.Count > 0 Then
                    For j = 0 To lstSetting.Items.Count - 1
                        If lstSetting.Items(j).SubItems(COLUMN_STATUS).Text.Equals(CResource.GetResource("EditMode_Error", "", "")) Then
                            hasError = True
                            Exit For
                        End If
                        If lstSetting.Items(j).SubItems(COLUMN_STATUS).Text.Equals(CResource.GetResource("EditMode_Update", "", "")) Then
                            haschanged = True
                        End If
                    Next

                    If hasError = True Then
                        .AuthSetting.EditFlag = EEditFlag.Error
                    ElseIf haschanged = True AndAlso hasError = False Then
                        .AuthSetting.EditFlag = EEditFlag.Empty
                    ElseIf hasError = False AndAlso haschanged = False Then
                        .AuthSetting.EditFlag = EEditFlag.all
                    End If

                End If


                ' An error flag is kept. Otherwise, when DoChangeAuthSetting finds nothing to
                ' change compared with the baseline, the flag becomes all.
                If .AuthSetting.EditFlag <> EEditFlag.Error Then
                    If CAuthSetting.DoChangeAuthSetting(.AuthSetting, m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting) = False Then
                        .AuthSetting.EditFlag = EEditFlag.all
                    End If

                    ' A changed authentication mode always counts as a change, even when no row
                    ' shows one.
                    If Not .AuthSetting.AuthenticateMode.Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthenticateMode) Then
                        '認証モードが変更されている場合、こちらのEditFlagをEmptyにします
                        If .AuthSetting.EditFlag = EEditFlag.all Then
                            .AuthSetting.EditFlag = EEditFlag.Empty
                        End If
                    End If
                End If

            End With



            ' Chained calls from other handlers pass False, so the device-wide validation runs
            ' only once at the end of a chain.
            If IsNeedAllValidate = True Then
                Call CCommon.AllValidator(m_DeviceInfo.DeviceData, m_DeviceInfo)
            End If

            ' The tree is refreshed after every edit so that it reflects the new EditFlag.
            m_ParameterInfo.UpdateTree(m_DeviceInfo, True, True)

        End Sub

        ''' <summary>
        ''' エラーが発生したList項目のIndexを取得する
        ''' </summary>
        ''' <returns>エラー項目のIndex(無しの場合は-1)</returns>
        ''' <remarks></remarks>
        Private Function GetErrorIndex() As Integer

            'チェック対象の項目名をセット
            Return GetErrorIndex(Validater.ErrorItem_AUTH_SETTING)

        End Function

        ''' <summary>
        ''' エラーが発生したList項目のIndexを取得する
        ''' </summary>
        ''' <returns>エラー項目のIndex(無しの場合は-1)</returns>
        ''' <remarks></remarks>
        Private Function GetErrorIndex(ByVal objSecurityErrorItemList As Fixed.AUTH_SETTING) As Integer

            ' Maps a validator item to its row through the Tag of the item's editor. An item with
            ' no editor here, or an editor whose Tag was never set, gives -1, and callers then
            ' skip the marking.
            Dim intErrorIndex As Integer = -1

            Select Case objSecurityErrorItemList
                Case Fixed.AUTH_SETTING.CommonMode_LimitAction    'カウンタ上限到達時
                    ' The Tag was stored as a string by CreateViewSubItem. CInt turns it back into
                    ' the row index.
                    intErrorIndex = If(ctlCounterLimitAction.Tag Is Nothing, -1, CInt(ctlCounterLimitAction.Tag))
                Case Fixed.AUTH_SETTING.CommonMode_NoAuthPrintOn  '認証指定なしのプリントを許可する
                    intErrorIndex = If(ctlNotSpecify.Tag Is Nothing, -1, CInt(ctlNotSpecify.Tag))
                Case Fixed.AUTH_SETTING.CommonMode_NoAuthPullScanOn   '認証指定なしのスキャンを許可する

                Case Fixed.AUTH_SETTING.AuthMode_AuthType 'ユーザー認証方式

                Case Fixed.AUTH_SETTING.AuthMode_ListOn   '装置のパネルにユーザリストを表示する
                    intErrorIndex = If(ctlUserList.Tag Is Nothing, -1, CInt(ctlUserList.Tag))
                Case Fixed.AUTH_SETTING.AuthMode_AssignedAuthUser

                Case Fixed.AUTH_SETTING.AuthMode_PublicUser
                    intErrorIndex = If(ctlPublicUser.Tag Is Nothing, -1, CInt(ctlPublicUser.Tag))
                Case Fixed.AUTH_SETTING.AuthMode_BoxAdmin

                Case Fixed.AUTH_SETTING.AuthMode_ServerSetting_ServerType

                ' Several domain items share one empty case, so errors on them are not marked on
                ' any row.
                Case Fixed.AUTH_SETTING.AuthMode_ServerSetting_DefaultActiveDirectoryDomain, _
                     Fixed.AUTH_SETTING.AuthMode_ServerSetting_ActiveDirectoryDomainInfoList_ActiveDirectoryDomainInfo_Index, _
                     Fixed.AUTH_SETTING.AuthMode_ServerSetting_ActiveDirectoryDomainInfoList_ActiveDirectoryDomainInfo_Entry, _
                     Fixed.AUTH_SETTING.AuthMode_ServerSetting_ActiveDirectoryDomainInfoList_ActiveDirectoryDomainInfo_ActiveDirectoryDomain

                Case Fixed.AUTH_SETTING.AuthMode_ServerSetting_NtlmDomain

                Case Fixed.AUTH_SETTING.AuthMode_ServerSetting_NdsTree

                Case Fixed.AUTH_SETTING.AuthMode_ServerSetting_NdsContext

                Case Fixed.AUTH_SETTING.AuthMode_ServerSetting_AuthenticationWithPassword

                Case Fixed.AUTH_SETTING.AuthMode_ServerSetting_FunctionLimit_EnablePrint
                Case Fixed.AUTH_SETTING.AuthMode_ServerSetting_FunctionLimit_EnableScan
                Case Fixed.AUTH_SETTING.AuthMode_ServerSetting_FunctionLimit_EnablePrintSend
                Case Fixed.AUTH_SETTING.AuthMode_ServerSetting_FunctionLimit_EnableCopy
                Case Fixed.AUTH_SETTING.AuthMode_ServerSetting_FunctionLimit_EnableFaxSend
                Case Fixed.AUTH_SETTING.AuthMode_ServerSetting_FunctionLimit_EnableBox

                Case Fixed.AUTH_SETTING.TrackMode_TrackType
                Case Fixed.AUTH_SETTING.AuthMode_ServerSetting_ActiveDirectoryTicket_ReusableTime
                    ' The Tag is converted to an Integer through implicit conversion, with no
                    ' check for Nothing.
                    intErrorIndex = ctlADReusableTime.Tag
                Case Fixed.AUTH_SETTING.AuthMode_ServerSetting_FunctionLimit_EnableScanToUsb

                Case Fixed.AUTH_SETTING.AuthMode_EnableHomeAddress
                    intErrorIndex = If(ctlEnableHomeAddress.Tag Is Nothing, -1, CInt(ctlEnableHomeAddress.Tag))
                Case Fixed.AUTH_SETTING.AuthMode_SendAddressLimit
                    intErrorIndex = If(ctlSendAddressLimit.Tag Is Nothing, -1, CInt(ctlSendAddressLimit.Tag))


            End Select

            Return intErrorIndex

        End Function

        ''' <summary>
        ''' The setting equals the baseline only when Equals returns True and the connect flag also
        ''' matches. Both conditions are needed for True.
        ''' </summary>
        Private Function SettingValueEquals() As Boolean
            Dim result As Boolean = m_DeviceInfo.DeviceData.Authentication.AuthSetting.Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting)
            If result = False Then
                Return False
            End If
            If m_DeviceInfo.DeviceData.Authentication.AuthSetting.TrackMode.IsWithUserAuthentication = m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.TrackMode.IsWithUserAuthentication Then
                Return True
            End If

            Return False

        End Function
        ''' <summary>
        ''' The mode change button starts the change-authentication-mode wizard, as the window's
        ''' menu does.
        ''' </summary>
        Private Sub btnChangeMode_Acs_Click(ByVal sender As Object, ByVal e As System.EventArgs)
            m_ParameterInfo.FDeviceView.mnuAuthModeChange.PerformClick()
        End Sub

        ''' <summary>
        ''' 各コントロール変更時処理
        ''' </summary>
        Private Sub ctlCounterLimitAction_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

            ' The sender's Tag gives the row index set by CreateViewSubItem.
            Call Me.DataChengedProcess(CInt(DirectCast(sender, Control).Tag), _
                                       TypeSetting.ctlCounterLimitAction)
        End Sub

        Private Sub ctlUandTColorManage_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

            Call Me.DataChengedProcess(CInt(DirectCast(sender, Control).Tag), _
                                       TypeSetting.ctlUandTColorManage)
        End Sub

        Private Sub ctlConnect_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

            ' The connect value is read into a local variable before the public user row is
            ' processed.
            Dim IsWithUserAuthentication As Boolean = False
            Call ctlConnect.GetData(IsWithUserAuthentication)
            ' The public user row is processed first, without device-wide validation, and then the
            ' connect row with it. The Tag test skips rows that InitForm did not add.
            If ctlPublicUser.Tag IsNot Nothing Then
                Call Me.DataChengedProcess(CInt(ctlPublicUser.Tag), _
                                           TypeSetting.ctlPublicUser, False)

            End If

            Call Me.DataChengedProcess(CInt(DirectCast(sender, Control).Tag), _
                                       TypeSetting.ctlConnect)
        End Sub

        Private Sub ctlNotSpecify_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

            Call Me.DataChengedProcess(CInt(DirectCast(sender, Control).Tag), _
                                       TypeSetting.ctlNotSpecify)
        End Sub

        Private Sub ctlPublicBoxLimit_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

            Call Me.DataChengedProcess(CInt(DirectCast(sender, Control).Tag), _
                                       TypeSetting.ctlPublicBoxLimit)
        End Sub

        Private Sub ctlPublicUser_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

            ' The box limit editor follows the public user check box. This must happen before
            ' DataChengedProcess, which reads the editor's Enabled state for the status and
            ' colour.
            Dim checkValue As Boolean = ctlPublicUser.DataCheck
            Call ChangeEnabled(MfpAuthSetting.TypeSetting.ctlPublicBoxLimit, checkValue)
            Call Me.DataChengedProcess(CInt(DirectCast(sender, Control).Tag), _
                                       TypeSetting.ctlPublicUser)
        End Sub

        Private Sub ctlPublicFunc_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
            ' The three public editors are enabled or disabled first. Their rows are then
            ' processed so that their status and colour reflect the new state, and the public
            ' function row is processed last.
            Dim checkValue As Boolean = ctlPublicFunc.DataCheck
            Call ChangeEnabled(MfpAuthSetting.TypeSetting.ctlPublicBoxLimit, MfpAuthSetting.TypeSetting.ctlPublicUser, MfpAuthSetting.TypeSetting.ctlPublicEnabled, checkValue)
            ' Only rows that exist are processed, because an editor without a row has no Tag.
            If ctlPublicUser.Tag IsNot Nothing Then
                Call Me.DataChengedProcess(CInt(ctlPublicUser.Tag), _
                                           TypeSetting.ctlPublicUser)
            End If
            If ctlPublicEnabled.Tag IsNot Nothing Then
                Call Me.DataChengedProcess(CInt(ctlPublicEnabled.Tag), _
                                           TypeSetting.ctlPublicEnabled)

            End If
            Call Me.DataChengedProcess(CInt(DirectCast(sender, Control).Tag), _
                                           TypeSetting.ctlPublicFunc)
        End Sub

        Private Sub ctlPublicEnabled_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

            Call Me.DataChengedProcess(CInt(DirectCast(sender, Control).Tag), _
                                       TypeSetting.ctlPublicEnabled)
        End Sub


        Private Sub ctlUserList_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

            Call Me.DataChengedProcess(CInt(DirectCast(sender, Control).Tag), _
                                       TypeSetting.ctlUserList)
        End Sub

        Private Sub ctlLogOut_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

            Call Me.DataChengedProcess(CInt(DirectCast(sender, Control).Tag), _
                                       TypeSetting.ctlLogOut)
        End Sub

        Private Sub ctlUserMethod_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

            ' Uses the value in the editor, not the stored AuthType. Choosing "Server" enables the
            ' reusable time editor, and any other choice disables it.
            If ctlUserMethod.GetValue() = "Server" Then
                Call ChangeEnabled(MfpAuthSetting.TypeSetting.ctlADReusableTime, True)
            Else
                Call ChangeEnabled(MfpAuthSetting.TypeSetting.ctlADReusableTime, False)
            End If

            '変更の有無に関わらず、再検証する必要あり
            If ctlADReusableTime.Tag IsNot Nothing Then
                ' The reusable time row is processed without device-wide validation, because its
                ' enabled state affects its status. The user method row, processed next, runs the
                ' full validation.
                Call Me.DataChengedProcess(CInt(ctlADReusableTime.Tag), _
                                           TypeSetting.ctlADReusableTime, False)
            End If

            Call Me.DataChengedProcess(CInt(DirectCast(sender, Control).Tag), _
                                       TypeSetting.ctlUserMethod)
        End Sub

        Private Sub ctlADReusableTime_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

            Call Me.DataChengedProcess(CInt(DirectCast(sender, Control).Tag), _
                                       TypeSetting.ctlADReusableTime)
        End Sub
        Private Sub ctlEnableHomeAddress_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

            Call Me.DataChengedProcess(CInt(DirectCast(sender, Control).Tag), _
                                       TypeSetting.ctlEnableHomeAddress)
        End Sub

        Private Sub ctlSendAddressLimit_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

            Call Me.DataChengedProcess(CInt(DirectCast(sender, Control).Tag), _
                                       TypeSetting.ctlSendAddressLimit)
        End Sub

#End Region

#Region "認証バンドリング 機能改善要望"

        ''' <summary>
        ''' Reloads the counter limit action, user method and colour management editors from
        ''' DeviceData with enabled True, then applies the user method and reusable time enabling
        ''' rules again. Rows are not refreshed here.
        ''' </summary>
        Public Sub Refrash()
            With Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting
                With .CommonMode
                    Call Me.ctlCounterLimitAction.SetData(.LimitAction, True)   'カウンタ上限到達時

                End With
                With .AuthMode
                    Call Me.ctlUserMethod.SetData(.AuthType, True)              'ユーザー認証方式
                End With
                With .UserAndTrack
                    Call Me.ctlUandTColorManage.SetData(.ColorManage, True)
                End With
            End With
            ' Applied again after loading, because SetData enables the user method editor, which
            ' ChangeUserMethodEnabled may need to disable again.
            ChangeUserMethodEnabled()
        End Sub
#End Region

        Private Function chkPattern(ByVal tgtVal As String, ByVal tgtPattern As String) As Boolean
            ' The pattern is wrapped in ^ and $ so that the whole value must match. For example,
            ' "12" matches the integer pattern, while "12a" or "1.5" do not.
            Dim result As Match = Regex.Match(tgtVal, "^" + tgtPattern + "$")
            Return result.Success

        End Function


    End Class
End Namespace
