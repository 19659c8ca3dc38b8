Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth

Namespace GUI.Main.ChangeAuthMode
Public Class FWizardMain

    ''' <summary>
    ''' Index of the page now shown, from 0 to TOTAL_PAGE_COUNT - 1. gotoNext and gotoBack change
    ''' it, then pass it to loadPanel.
    ''' </summary>
    Private m_CurrentPageIndex As Integer
    ''' <summary>
    ''' The wizard has six pages. sTopComment, m_PanelNameList and m_ToolTipMessage each hold one
    ''' entry per page, indexed the same way as m_CurrentPageIndex.
    ''' </summary>
    Private Const TOTAL_PAGE_COUNT As Integer = 6
    ''' <summary>
    ''' State carried through the wizard: loadPanel hands it to each new panel, and gotoNext and
    ''' gotoBack read it back from the outgoing panel before changing pages.
    ''' </summary>
    Private m_WizardSetting As CWizardSetting
    ''' <summary>
    ''' Format of the step label; page index 2, for example, is shown as "3 / 6".
    ''' </summary>
    Private sProcessLabel As String = "{0} / {1}"
    Private sTopComment() As String
    Private sCaptionBack As String
    Private sCaptionNext As String
    Private sCaptionCancel As String

    'Panel名称の定数定義
    'Panelの名称を定義しておく
    Private m_PanelNameList() As String
    ''' <summary>
    ''' The panel now hosted in pnlClient_No; the Next button and panel_OnButtonEnableChanged both
    ''' act on it.
    ''' </summary>
    Private m_CurrentPanel As IWizardPanel

    'Panelで使われるコントロールのツールチップ
    Private m_ToolTipMessage() As String

    ''' <summary>
    ''' The help folder path is passed on to myInit, which sets up the form's help.
    ''' </summary>
    Public Sub New(ByVal _HelpFolderPath As String)
        ' この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        myInit(_HelpFolderPath)
    End Sub

    'Wizardの途中で保持する情報
    Public Property WizardSetting() As CWizardSetting
        Get
            Return m_WizardSetting
        End Get
        Set(ByVal value As CWizardSetting)
            m_WizardSetting = value
        End Set
    End Property

    Private Sub myInit(ByVal _HelpFolderPath As String)
        ' Applies the shared form size and style and wires the Next, Cancel and Back buttons, the
        ' tooltip and the help provider to the given help folder.
        CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_600_440, Me.btnNext_Acs, Me.btnCancel, Me.btnBack_Acs, Me.ttpWizardBase, Me.HelpProvider1, _HelpFolderPath, True, False, True)

        ' Hiding the control box removes the title bar buttons, so the wizard is left through its
        ' own buttons.
        Me.ControlBox = False

        With Me.lblTitle_No
            Call CFormUtility.ChangeFontNameToDefaultFontName(.Font)
        End With

    End Sub

#Region "form初期化処理"
    ''' <summary>
    ''' Fills the per-page titles, default button captions, panel type names and tooltip resource
    ''' keys, then shows page 0; all of these must be set before loadPanel reads them.
    ''' </summary>
    Private Sub FSuperRestoreWizard_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        '各ページのタイトルコメントを定義
        ReDim sTopComment(TOTAL_PAGE_COUNT - 1)
        sTopComment(0) = CResource.GetResource("GUI.Main.ChangeAuthMode.Title_WizardStart", "", "")
        sTopComment(1) = CResource.GetResource("GUI.Main.ChangeAuthMode.Title_SelectNewMode", "", "")
        sTopComment(2) = CResource.GetResource("GUI.Main.ChangeAuthMode.Title_SettingValue", "", "")
        sTopComment(3) = CResource.GetResource("GUI.Main.ChangeAuthMode.Title_WriteStart", "", "")
        sTopComment(4) = CResource.GetResource("GUI.Main.ChangeAuthMode.Title_Writting", "", "")
        sTopComment(5) = CResource.GetResource("GUI.Main.ChangeAuthMode.Title_WizardComplete", "", "")

        'ボタンのキャプション取得
        sCaptionBack = CResource.GetResource("GUI.Main.ChangeAuthMode.btnBack_AcsD", "", "")
        sCaptionNext = CResource.GetResource("GUI.Main.ChangeAuthMode.btnNext_AcsD", "", "")
        sCaptionCancel = CResource.GetResource("GUI.Main.ChangeAuthMode.btnCancel_AcsD", "", "")

        Dim panelName As String

        'パネル定義
        ReDim m_PanelNameList(5)
        panelName = "ChangeAuthModeStartPanel"
        m_PanelNameList(0) = panelName

        panelName = "ChangeAuthModeSelectModePanel"
        m_PanelNameList(1) = panelName

        panelName = "ChangeAuthModeUserAssignPanel"
        m_PanelNameList(2) = panelName

        panelName = "ChangeAuthModeWriteStartPanel"
        m_PanelNameList(3) = panelName

        panelName = "ChangeAuthModeWriteProgressPanel"
        m_PanelNameList(4) = panelName

        panelName = "ChangeAuthModeWriteCompletePanel"
        m_PanelNameList(5) = panelName

        'ツールチップ定義
        ReDim m_ToolTipMessage(5)
        m_ToolTipMessage(0) = "GUI.Main.SuperRestore.FSuperRestoreWizard.pnlFooter_No.btnNext_Acs_ToolTip"

        m_ToolTipMessage(1) = "GUI.Main.SuperRestore.FSuperRestoreWizard.pnlFooter_No.btnNext_Acs_ToolTip"

        m_ToolTipMessage(2) = "GUI.Main.SuperRestore.FSuperRestoreWizard.pnlFooter_No.btnNext_Acs_ToolTip"

        m_ToolTipMessage(3) = "GUI.Main.FWriteConfirm"

        m_ToolTipMessage(4) = "GUI.Main.FWriteConfirm"

        m_ToolTipMessage(5) = "GUI.Common.FFindKeyWord.btnClose_Acs_ToolTip"

        'ラベル表示とパネル表示
        m_CurrentPageIndex = 0
        loadPanel(m_CurrentPageIndex)

    End Sub
#End Region

    ''' <summary>
    ''' Shows the page at index: it updates both labels, creates a fresh panel, gives it the shared
    ''' setting, copies its captions and button states, then replaces and disposes the previous
    ''' panel.
    ''' </summary>
    Private Sub loadPanel(ByVal index As Integer)
        'ラベル表示
        Me.lblProcess_No.Text = String.Format(sProcessLabel, index + 1, TOTAL_PAGE_COUNT)
        ' Titles from resources may contain the two characters backslash and n, which are turned
        ' into real line breaks here.
        Me.lblTitle_No.Text = sTopComment(index).Replace("\n", vbCrLf)

        'パネル表示
        Dim panel As IWizardPanel = getPanel(index)
        panel.WizardSetting = Me.m_WizardSetting
        Me.ttpWizardBase.SetToolTip(btnNext_Acs, CResource.GetResource(m_ToolTipMessage(index), "", ""))
        ' A panel that returns an empty caption gets the default caption loaded from resources.
        If (panel.CaptionNext.Equals("") = True) Then
            Me.btnNext_Acs.Text = Me.sCaptionNext
        Else
            Me.btnNext_Acs.Text = panel.CaptionNext
        End If

        If (panel.CaptionCancel.Equals("") = True) Then
            Me.btnCancel.Text = Me.sCaptionCancel
        Else
            Me.btnCancel.Text = panel.CaptionCancel
        End If
        Me.btnNext_Acs.Enabled = panel.EnableNext
        Me.btnBack_Acs.Enabled = panel.EnableBack
        Me.btnCancel.Enabled = panel.EnableCancel

        ' The new panel's events are hooked before the old panel is unhooked and disposed, so only
        ' the shown panel can drive navigation.
        AddHandler panel.OnNextEvent, AddressOf panel_onNext
        AddHandler panel.OnButtonEnableChanged, AddressOf panel_OnButtonEnableChanged

        ' Only the first control is treated as the hosted panel; on the first load the container
        ' is empty and this block is skipped.
        If (Me.pnlClient_No.Controls.Count > 0) Then
            Dim removePanel As IWizardPanel = CType(Me.pnlClient_No.Controls(0), IWizardPanel)
            RemoveHandler removePanel.OnNextEvent, AddressOf panel_onNext
            RemoveHandler removePanel.OnButtonEnableChanged, AddressOf panel_OnButtonEnableChanged
            Me.pnlClient_No.Controls.RemoveAt(0)
            CType(removePanel, Control).Dispose()
        End If

        Me.pnlClient_No.Controls.Add(CType(panel, Control))
        m_CurrentPanel = panel
        ' Focus goes to Next so that keyboard input starts there on every page.
        Me.btnNext_Acs.Focus()
    End Sub

    ''' <summary>
    ''' A panel can ask to move on by itself; this path does not call DoNext, unlike the Next
    ''' button.
    ''' </summary>
    Private Sub panel_onNext()
        gotoNext()
    End Sub

    ''' <summary>
    ''' Panels raise this event when their button states change, and the form copies the states from
    ''' the current panel.
    ''' </summary>
    Private Sub panel_OnButtonEnableChanged()
        Me.btnNext_Acs.Enabled = m_CurrentPanel.EnableNext
        Me.btnBack_Acs.Enabled = m_CurrentPanel.EnableBack
        Me.btnCancel.Enabled = m_CurrentPanel.EnableCancel
    End Sub

    ''' <summary>
    ''' The type name is this form's namespace plus the page's panel name. Type.GetType with a name
    ''' that is not assembly-qualified searches only the calling assembly and the core library, and
    ''' gives Nothing when no type matches.
    ''' </summary>
    Private Function getPanel(ByVal index As Integer) As IWizardPanel
        'パネル取得
        'まず名前空間を取得
        Dim assembly As String = Me.GetType.Namespace + "."
        Dim panelType As Type
        Dim name As String = assembly + m_PanelNameList(index)

        'タイプを取得できるか確認する。 
        panelType = Type.GetType(name)
        If Not panelType Is Nothing Then
            'あればインスタンスを生成する
            Return CType(Activator.CreateInstance(panelType), IWizardPanel)
        Else
            Return Nothing
        End If

    End Function

    Private Sub btnNext_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext_Acs.Click
        ' DoNext lets the current panel check or act, using the setting's message box title for
        ' any message; the page changes only when it returns True.
        If (m_CurrentPanel.DoNext(m_WizardSetting.MessageBoxTitle) = True) Then
            gotoNext()
        End If
    End Sub

    Private Sub gotoNext()
        '遷移中の情報格納用領域
        Dim panel As IWizardPanel = CType(Me.pnlClient_No.Controls(0), IWizardPanel)
        m_WizardSetting = panel.WizardSetting

        ' On the last page, Next sets DialogResult to OK, which closes a modal form, instead of
        ' loading another panel.
        If (m_CurrentPageIndex = TOTAL_PAGE_COUNT - 1) Then
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Else
            'ページインデックス加算
            m_CurrentPageIndex = m_CurrentPageIndex + 1

            ' The user assignment page (index 2) is shown only for the mode UsingIcCard, which has
            ' users and departments. For any other mode, Next goes straight from page 1 to page 3.
            If m_CurrentPageIndex = 2 Then
                If m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode <> CAuthSetting.EAuthModeSimple.UsingIcCard Then
                    m_CurrentPageIndex = 3
                End If
            End If

            'パネル読み込み
            loadPanel(m_CurrentPageIndex)
        End If

    End Sub

    Private Sub gotoBack()
        'パネルの取得
        Dim panel As IWizardPanel = CType(Me.pnlClient_No.Controls(0), IWizardPanel)
        ' The setting is read back even when Back does nothing on page 0, so edits on the current
        ' panel are kept.
        m_WizardSetting = panel.WizardSetting

        If (m_CurrentPageIndex = 0) Then
            Exit Sub
        End If

        m_CurrentPageIndex = m_CurrentPageIndex - 1

        ' This mirrors the skip in gotoNext: in other modes than UsingIcCard, Back from page 3 lands
        ' on page 1, not on the unused assignment page.
        If m_CurrentPageIndex = 2 Then
            If m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode <> CAuthSetting.EAuthModeSimple.UsingIcCard Then
                m_CurrentPageIndex = 1
            End If
        End If
        'パネル読み込み
        loadPanel(m_CurrentPageIndex)
    End Sub

    Private Sub btnBack_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack_Acs.Click
        gotoBack()
    End Sub

    Private Sub lnkHelp_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
        CFormUtility.DoShowHelp(Me, Me.HelpProvider1)
    End Sub

    Private Sub Form_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Alt+F4 is marked handled; every other key passes through untouched.
        If (True = e.Alt) AndAlso (System.Windows.Forms.Keys.F4 = e.KeyCode) Then
            '強制終了防止
            e.Handled = True
            Exit Sub
        End If
    End Sub

End Class
End Namespace
