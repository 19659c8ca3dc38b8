' Shows the user setting templates held by the device view in a list dialog and lets the user pick
' one. The constructor applies the form style and builds the columns. The Load handler then fills
' the rows and preselects the template flagged as default, and selection changes keep OK enabled
' only while a row is selected. OK copies the chosen entry into myTemplate, which SelectedTemplate
' returns after the dialog closes, while Cancel leaves it Nothing. myDefaultTemplate, set while
' filling the list, lets the use-default radio button move the selection back to that row.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Authentication.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.MainControl.CListView
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Template

Namespace GUI.Setting.Authentication.User.Template
Public Class FList
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Column positions, passed as the id of each CListColumn in CreateListColumns; this order
    ''' matches the order in which DispList adds the subitems to each row.
    ''' </summary>
    Private Const SUBITEM_NUMBER As Integer = 0
    Private Const SUBITEM_NAME As Integer = 1
    Private Const SUBITEM_PRINT_ENABLED As Integer = 2
    Private Const SUBITEM_LIMIT_MANAGE As Integer = 3

    Private myParameterInfo As CParameterInfo
    Private myDeviceInfo As DataObjectV511s.CDevice
    Private myMessageBox As CMessageBox
    Private myListColumnCollection As CListColumnCollection

    ''' <summary>
    ''' Stays Nothing until OK is pressed, so a caller reading SelectedTemplate after Cancel gets
    ''' Nothing.
    ''' </summary>
    Private myTemplate As CUserSettingTemplate

    Private LIMIT_MANAGE_TOTAL As String
    Private LIMIT_MANAGE_BW_COLOR As String
    Private LIMIT_MANAGE_COLOR As String
    Private LIMIT_MANAGE_BW As String
    Private LIMIT_MANAGE_NOTHING As String

    ''' <summary>
    ''' Row index of the template flagged IsDefault, or -1 when DispList found none;
    ''' setDefaultTemplate does nothing while it is -1.
    ''' </summary>
    Private myDefaultTemplate As Integer = -1

#Region "  Windows フォーム デザイナで生成されたコード  "

    Public Sub New(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As DataObjectV511s.CDevice, ByVal _VisibleCancelButton As Boolean)
        MyBase.New()
        InitializeComponent()
        myInit(_ParameterInfo, _DeviceInfo, _VisibleCancelButton)
    End Sub

#End Region

#Region "プロパティ"

    Public ReadOnly Property SelectedTemplate() As CUserSettingTemplate
        Get
            Return myTemplate
        End Get
    End Property

#End Region

    Private Sub myInit(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As DataObjectV511s.CDevice, ByVal _VisibleCancelButton As Boolean)

        myParameterInfo = _ParameterInfo
        myDeviceInfo = _DeviceInfo
        myMessageBox = New CMessageBox(myParameterInfo.MessageBoxTitle)

        myTemplate = Nothing

        CFormUtility.SetFormStyle( _
            Me, _
            CFormUtility.FormSizeType.Size_600_440, _
            btnOK, _
            btnCancel, _
            Nothing, _
            ttlSelectAuthMode, _
            hlpSelectAuthMode, _
            myParameterInfo.HelpFolderPath, _
            True, _
            False, _
            True)

        InitListView()

        LIMIT_MANAGE_TOTAL = ""
        LIMIT_MANAGE_BW_COLOR = ""
        LIMIT_MANAGE_COLOR = ""
        LIMIT_MANAGE_BW = ""
        LIMIT_MANAGE_NOTHING = ""

        ' With Cancel hidden, OK moves into its place and the control box is removed, so OK is the
        ' only way out unless DispList finds no default row.
        If _VisibleCancelButton = False Then
            btnOK.Left = btnCancel.Left
            btnCancel.Visible = False
            Me.ControlBox = False
        End If
    End Sub

    'リスト表示
    Private Sub InitListView()
        CreateListColumns()
        CFormUtility.SetListViewStyle(lstAuthTemplate, Nothing, Nothing, False)
        ResetListColumns()
    End Sub

    Private Sub CreateListColumns()

        myListColumnCollection = New CListColumnCollection()

        With myListColumnCollection
            .Add(New CListColumn(SUBITEM_NUMBER, CResource.GetResource("ListColumn_No", "", ""), 40, HorizontalAlignment.Center, True))
            .Add(New CListColumn(SUBITEM_NAME, CResource.GetResource("ListColumn_TemplateName", "", ""), -2, HorizontalAlignment.Left, True))
            .Add(New CListColumn(SUBITEM_PRINT_ENABLED, CResource.GetResource("ListColumn_FunctionSetting", "", ""), 170, HorizontalAlignment.Left, True))
            .Add(New CListColumn(SUBITEM_LIMIT_MANAGE, CResource.GetResource("ListColumn_LimitOn", "", ""), 170, HorizontalAlignment.Left, True))
        End With
    End Sub

    Private Sub ResetListColumns()
        Dim objListColumn As CListColumn
        With lstAuthTemplate
            ' ListView.Clear removes columns as well as items, so the columns are rebuilt from
            ' myListColumnCollection right after it.
            .Clear()

            For Each objListColumn In myListColumnCollection
                objListColumn.AddColumn(.Columns)
            Next
        End With
    End Sub

#Region "  OK/キャンセルボタン押下  "

    '----------------------------------------------------------------------
    '	機能 ： OK ボタンを押された時の制御
    '	引数 ： 無し
    '	戻値 ： 無し
    '----------------------------------------------------------------------
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim Index As Integer
        ' Tag holds the row's position in UserTemplateList as a string, set in DispList and
        ' converted back here; OK is enabled only while a row is selected, so item 0 exists.
        Index = CType(lstAuthTemplate.SelectedItems.Item(0).Tag, Integer)

        ' The entry is fetched again from the device view by that index, and its Copy is what
        ' SelectedTemplate hands to the caller.
        myTemplate = myParameterInfo.FDeviceView.GetTemplate().UserTemplateList(Index).Copy()

        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    '----------------------------------------------------------------------
    '	機能 ： キャンセルボタンを押された時の制御
    '	引数 ： 無し
    '	戻値 ： 無し
    '----------------------------------------------------------------------
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
#End Region


    Private Sub FList_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DispList()
    End Sub

    Private Sub DispList()
        Dim defaultflg As Integer = -1
        With lstAuthTemplate
            .BeginUpdate()
            .Items.Clear()
            ' Removing the sorter keeps rows in list order, so a row's position equals the
            ' template index stored in its Tag.
            .ListViewItemSorter = Nothing

            Dim i As Integer
            Dim authusersetting As DataObjectV511s.Device.UserAuth.Parameter.CAuthUserSetting = Nothing
            i = 0
            If Not myParameterInfo.FDeviceView.GetTemplate().UserTemplateList Is Nothing Then
                For Each item As CUserSettingTemplate In myParameterInfo.FDeviceView.GetTemplate().UserTemplateList
                    ' Row numbers start at 1 and the default template gets a star: if the third
                    ' template is the default, its row shows 3*, its Tag is 2 and defaultflg
                    ' becomes 2.
                    Dim sTemplateLine As String = (i + 1).ToString
                    If item.IsDefault Then
                        sTemplateLine &= "*"
                        defaultflg = i
                    End If

                    With .Items.Add(sTemplateLine)
                        ' authusersetting is declared outside the loop and reused for every
                        ' template; the three subitems below read the value this conversion leaves
                        ' in it.
                        DataConvertV511s.UnityToUnity.V20toV511s.UserAuth.CUser.ConvertAuthUserSetting(item.Template.AuthUserSetting, authusersetting)
                        .SubItems.Add(item.TemplateName)
                        .SubItems.Add(myParameterInfo.GetUserPrintEnabled(authusersetting))
                        .SubItems.Add(myParameterInfo.GetLimitManage(authusersetting.TotalPrint, authusersetting.ColorPrint, authusersetting.BwPrint))
                        .Tag = i.ToString
                    End With
                    i = i + 1
                Next
            End If

            .EndUpdate()

            ' Selecting the default row raises SelectedIndexChanged, and SetEnabledButtons runs
            ' again below so OK also matches the case where nothing is selected.
            If Not defaultflg = -1 Then
                .Items(defaultflg).Selected = True
                myDefaultTemplate = defaultflg
            Else
                ' With no default row to lock on, OK stays disabled until a template is chosen,
                ' so the control box returns and the dialog can still be closed.
                Me.ControlBox = True
            End If
        End With

        SetEnabledButtons()
    End Sub

    '----------------------------------------------------------------------
    ' 機能：OK ボタンの使用可否を設定する
    '----------------------------------------------------------------------
    Private Sub SetEnabledButtons()
        ' This guard is what lets btnOK_Click read SelectedItems(0) without a check of its own.
        If lstAuthTemplate.SelectedItems.Count = 0 Then
            btnOK.Enabled = False
        Else
            btnOK.Enabled = True
        End If
    End Sub

    Private Sub lstAuthTemplate_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstAuthTemplate.SelectedIndexChanged
        SetEnabledButtons()
    End Sub

    Private Sub lstAuthTemplate_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstAuthTemplate.DoubleClick
        ' PerformClick raises Click only while the button can be selected, so a double-click with
        ' no selection does nothing.
        btnOK.PerformClick()
    End Sub

    Private Sub FList_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        'ALT+F4はキャンセル
        If e.Alt AndAlso e.KeyCode = Keys.F4 Then
            ' Alt+F4 is sent through the Cancel handler so DialogResult is set to Cancel.
            btnCancel.PerformClick()
        End If
    End Sub

    '----------------------------------------------------------------------
    '	機能 ： ヘルプラインがクリックされた時の制御
    '	引数 ： 無し
    '	戻値 ： 無し
    '----------------------------------------------------------------------
    Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
        CFormUtility.DoShowHelp(Me, hlpSelectAuthMode)
    End Sub

    Private Sub SetTemplateListEnable(ByVal bEnable As Boolean)
        lstAuthTemplate.Enabled = bEnable
    End Sub

    Private Sub rdoUseDefault_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoUseDefault.CheckedChanged
        ' While checked, the default row is reselected and the list is disabled so the selection
        ' cannot move; unchecking gives the list back to the user.
        If rdoUseDefault.Checked Then
            setDefaultTemplate()
            SetTemplateListEnable(False)
        Else
            SetTemplateListEnable(True)
        End If
    End Sub

    Private Sub setDefaultTemplate()
        ' No default template was found by DispList, so the current selection is left unchanged.
        If myDefaultTemplate = -1 Then Exit Sub
        With lstAuthTemplate
            If .Items.Count >= myDefaultTemplate Then
                If .Items.Item(myDefaultTemplate).Selected = False Then
                    .Items.Item(myDefaultTemplate).Selected = True
                End If
            End If
        End With
    End Sub

End Class
End Namespace
