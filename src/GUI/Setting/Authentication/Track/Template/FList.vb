' A modal dialog that lists the track-setting templates held by the device view, marks the default
' one with an asterisk, and returns the chosen template through SelectedTemplate after OK. The
' constructor styles the form and builds the columns. The Load event fills one row per template
' and stores the template's list index in each row's Tag, which OK later uses to index the same
' list again. Selection changes decide whether OK is enabled. The use-default radio button
' reselects the remembered default row and locks the list.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.MainControl
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Template
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Template
Imports DRADEVIO.bt.psa.v4.DataConvertV511s.UnityToUnity.V20toV511s.UserAuth

Namespace GUI.Setting.Authentication.Track.Template
Public Class FList
    '=========================================================================
    '    define
    '=========================================================================
    '----------- State
    Private myParameterInfo As CParameterInfo
    '----------- Data
    Private myDeviceInfo As CDevice
    Private myMessageBox As CMessageBox
    Private myListColumnCollection As CListView.CListColumnCollection
    ''' <summary>
    ''' Stays Nothing until OK is clicked; then it holds the result of Copy() on the chosen list
    ''' entry, and SelectedTemplate returns that.
    ''' </summary>
    Private myTemplate As CTrackSettingTemplate

    '----------- Const
    Private Const SUBITEM_NUMBER As Integer = 0
    Private Const SUBITEM_NAME As Integer = 1
    Private Const SUBITEM_PRINT_ENABLED As Integer = 2
    Private Const SUBITEM_LIMIT_MANAGE As Integer = 3

    '----------- Member
    Private LIMIT_MANAGE_TOTAL As String
    Private LIMIT_MANAGE_BW_COLOR As String
    Private LIMIT_MANAGE_COLOR As String
    Private LIMIT_MANAGE_BW As String
    Private LIMIT_MANAGE_NOTHING As String
    ''' <summary>
    ''' Zero-based row of the default template, or -1 when none is flagged. DispList sets it; if
    ''' several templates are flagged, the loop leaves it on the last one. setDefaultTemplate reads
    ''' it.
    ''' </summary>
    Private myDefaultTemplate As Integer = -1
    '=========================================================================
    '    Constructor
    '=========================================================================
    Public Sub New(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As CDevice, ByVal _VisibleCancelButton As Boolean)
        '----------- Call
        InitializeComponent()
        '----------- Me
        myInit(_ParameterInfo, _DeviceInfo, _VisibleCancelButton)
    End Sub
    '=========================================================================
    '    Public property
    '=========================================================================
    '----------- Properties
    Public ReadOnly Property SelectedTemplate() As CTrackSettingTemplate
        Get
            Return myTemplate
        End Get
    End Property

    '=========================================================================
    '    Private method
    '        Init
    '=========================================================================
    Private Sub myInit(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As CDevice, ByVal _VisibleCancelButton As Boolean)
        '----------- Argument
        Me.myParameterInfo = _ParameterInfo
        Me.myDeviceInfo = _DeviceInfo
        '----------- Create instance
        myMessageBox = New CMessageBox(myParameterInfo.MessageBoxTitle)
        '----------- Member
        Me.myTemplate = Nothing
        '----------- Me
        CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_600_440, btnOK, btnCancel, Nothing, ttlSelectAuthMode, hlpSelectAuthMode, myParameterInfo.HelpFolderPath, True, False, True)
        '----------- ListView
        InitListView()
        '----------- Value
        LIMIT_MANAGE_TOTAL = ""
        LIMIT_MANAGE_BW_COLOR = ""
        LIMIT_MANAGE_COLOR = ""
        LIMIT_MANAGE_BW = ""
        LIMIT_MANAGE_NOTHING = ""
        ' With Cancel hidden, OK takes Cancel's spot and the control box is removed, so OK becomes
        ' the way out; DispList turns the control box back on when no default row exists.
        If _VisibleCancelButton = False Then
            Me.btnOK.Left = Me.btnCancel.Left
            Me.btnCancel.Visible = False
            Me.ControlBox = False
        End If
    End Sub
    '=========================================================================
    '    Private method
    '        ListView
    '=========================================================================
    '----------- Init
    Private Sub InitListView()
        '----------- this
        CreateListColumns()
        ' CreateListColumns must run first, because ResetListColumns walks myListColumnCollection
        ' and would fail on Nothing.
        CFormUtility.SetListViewStyle(lstAuthTemplate, Nothing, Nothing, False)
        ResetListColumns()
    End Sub
    '----------- Create instance
    Private Sub CreateListColumns()
        '----------- Me
        myListColumnCollection = New CListView.CListColumnCollection()
        With Me.myListColumnCollection
            .Add(New CListView.CListColumn(SUBITEM_NUMBER, CResource.GetResource("ListColumn_No", "", ""), 40, HorizontalAlignment.Center, True))
            .Add(New CListView.CListColumn(SUBITEM_NAME, CResource.GetResource("ListColumn_TemplateName", "", ""), -2, HorizontalAlignment.Left, True))
            .Add(New CListView.CListColumn(SUBITEM_PRINT_ENABLED, CResource.GetResource("ListColumn_FunctionSetting", "", ""), 170, HorizontalAlignment.Left, True))
            .Add(New CListView.CListColumn(SUBITEM_LIMIT_MANAGE, CResource.GetResource("ListColumn_LimitOn", "", ""), 170, HorizontalAlignment.Left, True))
        End With
    End Sub
    Private Sub ResetListColumns()
        With Me.lstAuthTemplate
            ' Clear drops columns as well as items, so every column is re-added from the
            ' collection below.
            .Clear()
            '----------- Scope
            Dim myColumn As CListView.CListColumn
            For Each myColumn In Me.myListColumnCollection
                myColumn.AddColumn(.Columns)
            Next
        End With
    End Sub

    '-------------------------------------------------------------------------
    '    Event method
    '        button
    '-------------------------------------------------------------------------
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' OK is enabled only while a row is selected, so SelectedItems(0) exists. Its Tag is the
        ' zero-based list index stored as text in DispList; for example, the third row carries "2"
        ' and picks TrackTemplateList(2).
        Dim myTemplateListIndex As Integer = CInt(lstAuthTemplate.SelectedItems(0).Tag)
        myTemplate = myParameterInfo.FDeviceView.GetTemplate.TrackTemplateList(myTemplateListIndex).Copy()

        ' Setting DialogResult closes a dialog shown with ShowDialog, and the caller then reads
        ' SelectedTemplate.
        Me.DialogResult = DialogResult.OK

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub FList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '----------- Call
        DispList()
    End Sub
    '----------- Disp
    Private Sub DispList()

        ' Stays -1 unless some template has IsDefault set.
        Dim iDefaultTemplate As Integer = -1
        Dim iNumber As Integer
        Dim myTrackSetting As CTrackSetting = Nothing

        With Me.lstAuthTemplate

            iNumber = 0
            Dim sText As String
            Dim myItem As ListViewItem
            Dim myTemplate As CTrackSettingTemplate

            '----------- Me
            .BeginUpdate()
            .Items.Clear()
            ' Removing the sorter keeps rows in list order, so the row index, the Tag and the list
            ' index all agree, which the selection at the end relies on.
            .ListViewItemSorter = Nothing

            '----------- if...nothing
            If Not Me.myParameterInfo.FDeviceView.GetTemplate.TrackTemplateList Is Nothing Then

                For Each myTemplate In Me.myParameterInfo.FDeviceView.GetTemplate.TrackTemplateList

                    '----------- Number
                    sText = (iNumber + 1).ToString
                    '----------- if...default
                    If myTemplate.IsDefault = True Then
                        sText = sText + "*"
                        iDefaultTemplate = iNumber
                    End If
                    myItem = .Items.Add(sText)

                    With myItem
                        '----------- Create instance
                        DRADEVIO.bt.psa.v4.DataConvertV511s.UnityToUnity.V20toV511s.UserAuth.CTrack.ConvertTrackSetting( _
                            myTemplate.Template.TrackSetting, myTrackSetting)

                        '----------- Name, List, Item
                        .SubItems.Add(myTemplate.TemplateName)
                        .SubItems.Add(Me.myParameterInfo.GetTrackPrintEnabled(myTrackSetting))
                        .SubItems.Add(myParameterInfo.GetLimitManage(myTrackSetting.TotalPrint, myTrackSetting.ColorPrint, myTrackSetting.BwPrint))
                        ' Saves the zero-based list index as a string; btnOK_Click converts it
                        ' back with CInt.
                        .Tag = iNumber.ToString

                    End With
                    iNumber = iNumber + 1

                Next

            End If

            '----------- Me
            .EndUpdate()
            ' Selecting the default row here means OK starts out enabled. The row index is also
            ' kept so the use-default option can select it again later.
            If (iDefaultTemplate <> -1) Then
                .Items.Item(iDefaultTemplate).Selected = True
                myDefaultTemplate = iDefaultTemplate
            Else
                ' With no default row to lock on, OK stays disabled until a template is chosen,
                ' so the control box returns and the dialog can still be closed.
                Me.ControlBox = True
            End If
        End With

        ' Runs after the list is filled, so OK starts enabled only if the default row was
        ' selected.
        SetEnabledButtons()

    End Sub

    Private Sub SetEnabledButtons()
        With Me.lstAuthTemplate
            ' OK follows the selection: with nothing selected it is disabled, so btnOK_Click never
            ' reads an empty SelectedItems.
            If .SelectedItems.Count = 0 Then
                Me.btnOK.Enabled = False
            Else
                Me.btnOK.Enabled = True
            End If
        End With
    End Sub

    Private Sub lstAuthTemplate_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstAuthTemplate.SelectedIndexChanged
        SetEnabledButtons()
    End Sub

    Private Sub lstAuthTemplate_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstAuthTemplate.DoubleClick
        ' A double-click goes through the same OK handler, so the dialog result and the copied
        ' template are set the same way as with the button.
        Me.btnOK.PerformClick()
    End Sub

    Private Sub FList_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Alt+F4 is routed through the Cancel button's click instead of closing the form directly.
        If e.Alt = True AndAlso e.KeyCode = Keys.F4 Then
            Me.btnCancel.PerformClick()
        End If
    End Sub
    Private Sub lnkHelp_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
        CFormUtility.DoShowHelp(Me, hlpSelectAuthMode)
    End Sub
    Private Sub SetTemplateListEnable(ByVal bEnable As Boolean)
        lstAuthTemplate.Enabled = bEnable
    End Sub
    Private Sub rdoUseDefault_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoUseDefault.CheckedChanged
        ' Choosing the default first reselects the default row, then disables the list so the
        ' selection can't move. Leaving the option enables the list again.
        If rdoUseDefault.Checked Then
            setDefaultTemplate()
            SetTemplateListEnable(False)
        Else
            SetTemplateListEnable(True)
        End If
    End Sub
    Private Sub setDefaultTemplate()
        ' With no default template there is no row to select, and the current selection is left as
        ' it is.
        If myDefaultTemplate = -1 Then Return
        With Me.lstAuthTemplate
            If .Items.Count >= myDefaultTemplate Then
                If Not .Items.Item(myDefaultTemplate).Selected Then
                    .Items.Item(myDefaultTemplate).Selected = True
                End If
            End If
        End With
    End Sub
    Private Sub rdoUseTemplate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoUseTemplate.CheckedChanged

    End Sub

    Private Sub lblExplain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblExplain.Click

    End Sub
End Class
End Namespace
