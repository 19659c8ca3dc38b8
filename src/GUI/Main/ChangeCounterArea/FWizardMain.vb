Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library

Namespace GUI.Main.ChangeCounterArea
''' <summary>
''' The counter area wizard: the start page, the page that divides the entries between users and
''' departments (ChangeAuthMode's user assignment page), then the write. The write page moves on by
''' itself; the wizard then closes with OK, after telling a failed write.
''' </summary>
Public Class FWizardMain
    Inherits Form

    ''' <summary>
    ''' Shown only in the title as the page total; getPanel builds the write page for every index
    ''' from 2 upward.
    ''' </summary>
    Private Const TOTAL_PAGE_COUNT As Integer = 3
    ''' <summary>
    ''' 0 is the start page, 1 the user assignment page, 2 the write page.
    ''' </summary>
    Private m_CurrentPageIndex As Integer
    Private m_WizardSetting As ChangeAuthMode.CWizardSetting
    ' The pages implement either this wizard's IWizardPanel or GUI.IWizardPanel; both have the
    ' members read here, so they are reached late-bound.
    Private m_CurrentPanel As Object

    Private lblTitle_No As New Label()
    Private pnlClient_No As New Panel()
    Private pnlFooter_No As New Panel()
    Private WithEvents btnBack_Acs As New Button()
    Private WithEvents btnNext_Acs As New Button()
    Private WithEvents btnCancel As New Button()
    Private ttpWizardBase As New ToolTip()
    Private HelpProvider1 As New HelpProvider()

    Public Sub New(ByVal _HelpFolderPath As String)
        ' Docked controls are laid out from the last one added, so the title and footer take their
        ' edges first and the client panel fills what is left; changing this order changes the
        ' layout.
        Me.Controls.Add(pnlClient_No)
        Me.Controls.Add(pnlFooter_No)
        Me.Controls.Add(lblTitle_No)
        lblTitle_No.Dock = DockStyle.Top
        lblTitle_No.Height = 48
        pnlFooter_No.Dock = DockStyle.Bottom
        pnlFooter_No.Height = 48
        pnlClient_No.Dock = DockStyle.Fill
        pnlFooter_No.Controls.AddRange(New Control() {btnBack_Acs, btnNext_Acs, btnCancel})
        btnBack_Acs.SetBounds(228, 15, 108, 23)
        btnNext_Acs.SetBounds(342, 15, 108, 23)
        btnCancel.SetBounds(468, 15, 108, 23)
        CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_600_440, Me.btnNext_Acs, Me.btnCancel, Me.btnBack_Acs, Me.ttpWizardBase, Me.HelpProvider1, _HelpFolderPath, True, False, True)
        ' Without a control box the title bar has no close button, so the wizard ends through
        ' Cancel or the write page.
        Me.ControlBox = False
        Me.Text = CResource.GetResource("GUI.Main.SuperRestore.Title_ChangeCounterAreaWizard", "", "")
        btnBack_Acs.Text = CResource.GetResource("GUI.Main.ChangeAuthMode.btnBack_AcsD", "", "")
        btnNext_Acs.Text = CResource.GetResource("GUI.Main.ChangeAuthMode.btnNext_AcsD", "", "")
        btnCancel.Text = CResource.GetResource("GUI.Main.ChangeAuthMode.btnCancel_AcsD", "", "")
    End Sub

    'Wizardの途中で保持する情報
    Public Property WizardSetting() As ChangeAuthMode.CWizardSetting
        Get
            Return m_WizardSetting
        End Get
        Set(ByVal value As ChangeAuthMode.CWizardSetting)
            m_WizardSetting = value
        End Set
    End Property

    Private Sub FWizardMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Each showing starts at the first page.
        m_CurrentPageIndex = 0
        loadPanel(m_CurrentPageIndex)
    End Sub

    ''' <summary>
    ''' A new page is built on every visit, so a page keeps nothing between visits except what it
    ''' stored in the WizardSetting.
    ''' </summary>
    Private Function getPanel(ByVal index As Integer) As Control
        Select Case index
            Case 0
                Return New ChangeCounterAreaStartPanel()
            Case 1
                Return New ChangeAuthMode.ChangeAuthModeUserAssignPanel()
            Case Else
                Dim progress As New ChangeCounterAreaWriteProgressPanel()
                ' Only the write page is subscribed, and it is what moves the wizard to its end.
                AddHandler progress.OnNextEvent, AddressOf progress_OnNext
                Return progress
        End Select
    End Function

    Private Sub loadPanel(ByVal index As Integer)
        Dim panel As Control = getPanel(index)
        ' Late-bound: every page has a WizardSetting property, and it is set before the page is
        ' shown so the page can fill its controls from it.
        CObj(panel).WizardSetting = m_WizardSetting
        ' Index 1 shows 2 / 3.
        lblTitle_No.Text = String.Format("{0} / {1}", index + 1, TOTAL_PAGE_COUNT)
        ' The client panel holds one page at a time; the old one is removed and disposed.
        If pnlClient_No.Controls.Count > 0 Then
            Dim oldPanel As Control = pnlClient_No.Controls(0)
            pnlClient_No.Controls.RemoveAt(0)
            oldPanel.Dispose()
        End If
        panel.Dock = DockStyle.Fill
        pnlClient_No.Controls.Add(panel)
        m_CurrentPanel = panel
        ' Button states are read once, when the page is loaded.
        btnNext_Acs.Enabled = m_CurrentPanel.EnableNext
        btnBack_Acs.Enabled = m_CurrentPanel.EnableBack
        btnCancel.Enabled = m_CurrentPanel.EnableCancel
        btnNext_Acs.Focus()
    End Sub

    Private Sub btnNext_Acs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNext_Acs.Click
        ' The assignment page can refuse its value and keep the wizard where it is.
        If TypeOf m_CurrentPanel Is GUI.IWizardPanel AndAlso Not CType(m_CurrentPanel, GUI.IWizardPanel).DoNext(m_WizardSetting.MessageBoxTitle) Then Return
        ' The setting is taken back from the page after DoNext, so what the page stored moves on
        ' with the wizard.
        m_WizardSetting = m_CurrentPanel.WizardSetting
        m_CurrentPageIndex += 1
        loadPanel(m_CurrentPageIndex)
    End Sub

    Private Sub btnBack_Acs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBack_Acs.Click
        ' Back on the first page does nothing.
        If m_CurrentPageIndex = 0 Then Return
        ' Back does not call DoNext, so a value changed on the assignment page is not stored.
        m_WizardSetting = m_CurrentPanel.WizardSetting
        m_CurrentPageIndex -= 1
        loadPanel(m_CurrentPageIndex)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Setting DialogResult closes the modal form; CWizardControl.Execute then returns False.
        Me.DialogResult = DialogResult.Cancel
    End Sub

    ''' <summary>The write has ended: a failure is told with its log, and the wizard closes.</summary>
    Private Sub progress_OnNext()
        m_WizardSetting = m_CurrentPanel.WizardSetting
        If Not m_WizardSetting.EndWithSuccess Then
            Dim oMessage As New CMessageBox(m_WizardSetting.MessageBoxTitle, m_WizardSetting.LogFilename)
            oMessage.ShowErrorMsg(Me, "Message_WriteError", m_WizardSetting.OpenApiErrorInfo)
        End If
        ' OK is returned even after a failed write; CWizardControl.Execute returns EndWithSuccess
        ' as the outcome.
        Me.DialogResult = DialogResult.OK
    End Sub

End Class
End Namespace
