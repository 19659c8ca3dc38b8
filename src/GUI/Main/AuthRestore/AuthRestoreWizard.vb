' Runs a four-page wizard dialog for restoring authentication, with start, confirm, progress and
' complete pages. Each page is a control implementing IWizardPanel, created by reflection from a
' class name, and pnlClient_No hosts one page at a time. The shared AuthRestoreSetting is copied
' out of the current panel before every Back or Next and handed to the next panel when it loads,
' so it carries state from page to page. Next on the last page closes the dialog with OK, whether
' it comes from the button or from a panel's OnNextEvent. The Load handler fills the per-page
' arrays, which loadPanel needs before it runs.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.SdkLibV511s.ComSequence

Namespace GUI.Main.AuthRestore
    Public Class AuthRestoreWizard

#Region "Member Variables"
        Private m_CurrentPageIndex As Integer
        ''' <summary>
        ''' Sets the size of every per-page array, so each array needs a matching entry for any page
        ''' added here.
        ''' </summary>
        Const TOTAL_PAGE_COUNT As Integer = 4
        ''' <summary>
        ''' Travels between panels and is replaced by the current panel's copy on each Back or Next;
        ''' the public property exposes the final value.
        ''' </summary>
        Private m_AuthRestoreSetting As New AuthRestoreSetting
#End Region

#Region "Constant Variables"
        ''' <summary>
        ''' With page index 1 this shows "2 / 4".
        ''' </summary>
        Private sProcessLabel As String = "{0} / {1}"
#End Region

#Region "Member Variables"
        'Label
        Private sTopComment() As String
        'Caption
        Private sCaptionBack As String
        Private sCaptionNext As String
        Private sCaptionCancel As String
        'CaptionTooltip
        Private sCaptionBackTooltip As String
        Private sCaptionNextTooltip() As String
        Private sCaptionCancelTooltip As String
        'Help file path
        Private sHelpFilePath() As String
        'Panel name
        Private m_PanelNameList() As String
#End Region

#Region "Constructor"
        ''' <summary>
        ''' myInit only applies the form style and help folder; the per-page arrays are filled
        ''' later, in Load.
        ''' </summary>
        Public Sub New(ByVal _HelpFolderPath As String)
            InitializeComponent()
            Call myInit(_HelpFolderPath)
        End Sub
#End Region

#Region "Properties"
        Public Property AuthRestoreSetting() As AuthRestoreSetting
            Get
                Return Me.m_AuthRestoreSetting
            End Get
            Set(ByVal value As AuthRestoreSetting)
                m_AuthRestoreSetting = value
            End Set
        End Property
#End Region

#Region "Event Handlers"
        Private Sub AuthRestoreWizard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
            ' Every array filled here is indexed by page index, from 0 to TOTAL_PAGE_COUNT - 1.
            ReDim sTopComment(TOTAL_PAGE_COUNT - 1)
            sTopComment(0) = CResource.GetResource("GUI.Main.AuthRestore.Title_ErrorPosition")
            sTopComment(1) = CResource.GetResource("GUI.Main.AuthRestore.Title_Restore")
            sTopComment(2) = CResource.GetResource("GUI.Main.AuthRestore.Title_Restoring")
            sTopComment(3) = CResource.GetResource("GUI.Main.AuthRestore.Title_WizardComplete")

            sCaptionBack = CResource.GetResource("GUI.Main.AuthRestore.btnBack_AcsD")
            sCaptionNext = CResource.GetResource("GUI.Main.AuthRestore.btnNext_AcsD")
            sCaptionCancel = CResource.GetResource("GUI.Main.AuthRestore.btnCancel_AcsD")

            sCaptionBackTooltip = CResource.GetResource("GUI.Main.AuthRestore.AuthRestoreWizard.pnlFooter_No.btnBack_Acs_ToolTip")
            sCaptionCancelTooltip = CResource.GetResource("GUI.Main.AuthRestore.AuthRestoreWizard.pnlFooter_No.btnCancel_ToolTip")
            ReDim sCaptionNextTooltip(TOTAL_PAGE_COUNT - 1)
            sCaptionNextTooltip(0) = CResource.GetResource("GUI.Main.AuthRestore.AuthRestoreWizard.pnlFooter_No.btnNext_Acs_ToolTip")
            sCaptionNextTooltip(1) = CResource.GetResource("GUI.Main.AuthRestore.AuthRestoreWizard.pnlFooter_No.btnNext_Acs_ToolTip")
            sCaptionNextTooltip(2) = CResource.GetResource("GUI.Main.AuthRestore.AuthRestoreWizard.pnlFooter_No.btnNext_Acs_ToolTip")
            ' The last page's Next button finishes the wizard, so its tooltip uses a different
            ' resource.
            sCaptionNextTooltip(3) = CResource.GetResource("GUI.Main.AuthRestore.btnComplete_AcsD.ToolTip")

            ReDim m_PanelNameList(TOTAL_PAGE_COUNT - 1)
            ' Each name must match a class in this form's namespace, because getPanel builds the
            ' type name from it.
            m_PanelNameList(0) = "AuthRestoreStartPanel"
            m_PanelNameList(1) = "AuthRestoreConfirmPanel"
            m_PanelNameList(2) = "AuthRestoreProgressPanel"
            m_PanelNameList(3) = "AuthRestoreCompletePanel"

            ReDim sHelpFilePath(TOTAL_PAGE_COUNT - 1)
            ' The last two pages share one help anchor.
            sHelpFilePath(0) = "data/PSDA_1deviceAuthRestore.html#SelectSetting"
            sHelpFilePath(1) = "data/PSDA_1deviceAuthRestore.html#confirmData"
            sHelpFilePath(2) = "data/PSDA_1deviceAuthRestore.html#confirmDevice"
            sHelpFilePath(3) = "data/PSDA_1deviceAuthRestore.html#confirmDevice"

            ' loadPanel reads the arrays above, so it must run after they are filled.
            m_CurrentPageIndex = 0
            loadPanel(m_CurrentPageIndex)

        End Sub

        Private Sub btnBack_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack_Acs.Click

            ' The setting is captured before the index check, so edits made on the first page are
            ' kept even when Back does nothing.
            Dim oPanel As IWizardPanel = pnlClient_No.Controls.Item(0)
            m_AuthRestoreSetting = oPanel.AuthRestoreSetting

            If m_CurrentPageIndex = 0 Then
                Return
            End If
            m_CurrentPageIndex -= 1
            loadPanel(m_CurrentPageIndex)
        End Sub

        Private Sub btnNext_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext_Acs.Click
            gotoNext()
        End Sub

#End Region

#Region "Methods"
        Private Function getPanel(ByVal index As Integer) As IWizardPanel

            ' For index 2 this gives the form's namespace followed by ".AuthRestoreProgressPanel".
            ' Type.GetType with no assembly name searches only the calling assembly and mscorlib.
            Dim prefix As String = Me.GetType().Namespace + "."
            Dim panelName As String = prefix + m_PanelNameList(index)

            Dim panelType As Type = Type.GetType(panelName)

            If Not panelType Is Nothing Then
                Return DirectCast(Activator.CreateInstance(panelType), IWizardPanel)
            End If

            ' Returned when the name does not resolve to a type.
            Return Nothing
        End Function

        Private Sub gotoNext()
            Dim oPanel As IWizardPanel = pnlClient_No.Controls.Item(0)
            m_AuthRestoreSetting = oPanel.AuthRestoreSetting
            ' On the last page (index 3), setting DialogResult closes the modal form, and the
            ' index is not advanced.
            If m_CurrentPageIndex = TOTAL_PAGE_COUNT - 1 Then
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Return
            End If
            m_CurrentPageIndex += 1
            loadPanel(m_CurrentPageIndex)
        End Sub

        Private Sub loadPanel(ByVal index As Integer)

            ' The last SDK error stored in the setting is checked first. Any of these five codes
            ' shows the data-conflict error box, and the page still loads afterwards.
            Select Case m_AuthRestoreSetting.LastErrorInfo
                Case CSdkSequence.ESDKLIBERROR.CertLibError_DuplicateEntry, _
                    CSdkSequence.ESDKLIBERROR.CertLibError_NoData_NeedSystemError, _
                    CSdkSequence.ESDKLIBERROR.CertLibError_EcoAbsent, _
                    CSdkSequence.ESDKLIBERROR.libEUnknownError, _
                    CSdkSequence.ESDKLIBERROR.CertLibError_NoMFP
                    Dim sdkErrMessage As CMessageBox = New CMessageBox(m_AuthRestoreSetting.MessageBoxTitle)
                    sdkErrMessage.ShowErrorMsg("Message_LoadError_DataConflict")
            End Select

            lblProcess_No.Text = String.Format(sProcessLabel, index + 1, TOTAL_PAGE_COUNT)
            ' Resource titles hold a literal "\n", which is turned into a real line break here.
            lblTitle_No.Text = sTopComment(index).Replace("\n", ControlChars.NewLine)

            Dim oPanel As IWizardPanel = getPanel(index)
            ' The shared setting is assigned before the panel's captions and enable flags are
            ' read.
            oPanel.AuthRestoreSetting = m_AuthRestoreSetting
            ' An empty caption from the panel means the wizard's default caption is used.
            If oPanel.CaptionNext.Equals("") Then
                btnNext_Acs.Text = sCaptionNext
            Else
                btnNext_Acs.Text = oPanel.CaptionNext
            End If
            If oPanel.CaptionCancel.Equals("") Then
                btnCancel.Text = sCaptionCancel
            Else
                btnCancel.Text = oPanel.CaptionCancel
            End If
            btnNext_Acs.Enabled = oPanel.EnableNext
            btnBack_Acs.Enabled = oPanel.EnableBack
            btnCancel.Enabled = oPanel.EnableCancel
            ' Lets a panel advance the wizard by itself, through the same gotoNext path as the
            ' Next button.
            AddHandler oPanel.OnNextEvent, New IWizardPanel.OnNextEventEventHandler(AddressOf panel_onNext)

            ' The old panel is unhooked, removed and disposed before the new one is added, so
            ' Item(0) always refers to the current page. RemoveHandler with a fresh delegate works
            ' because delegates compare equal by target and method.
            If pnlClient_No.Controls.Count > 0 Then
                Dim panel As IWizardPanel = pnlClient_No.Controls.Item(0)
                RemoveHandler panel.OnNextEvent, New IWizardPanel.OnNextEventEventHandler(AddressOf panel_onNext)
                Dim oldControl As Control = pnlClient_No.Controls.Item(0)
                pnlClient_No.Controls.RemoveAt(0)
                oldControl.Dispose()
            End If
            pnlClient_No.Controls.Add(oPanel)

            ' The help keyword and the Next tooltip change per page, while the Back and Cancel
            ' tooltips stay fixed.
            hlpWizardBase.SetHelpKeyword(Me, sHelpFilePath(index))
            ttpWizardBase.SetToolTip(btnBack_Acs, sCaptionBackTooltip)
            ttpWizardBase.SetToolTip(btnCancel, sCaptionCancelTooltip)
            ttpWizardBase.SetToolTip(btnNext_Acs, sCaptionNextTooltip(index))
            btnNext_Acs.Focus()

        End Sub

        Private Sub myInit(ByVal _HelpFolderPath As String)
            Call CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_600_440, btnNext_Acs, btnCancel, btnBack_Acs, ttpWizardBase, hlpWizardBase, _HelpFolderPath, True, False, True)
            ' Hides the title-bar control box, leaving the wizard's own buttons to close the
            ' dialog.
            Me.ControlBox = False

            'Set Font
            With lblTitle_No
                CFormUtility.ChangeFontNameToDefaultFontName(.Font)
            End With
        End Sub
#End Region

        ''' <summary>
        ''' Raised by a hosted panel's OnNextEvent and handled the same way as a click on Next.
        ''' </summary>
        Private Sub panel_onNext()
            gotoNext()
        End Sub

        Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
            ' Shows help through the provider whose keyword loadPanel set for the current page.
            CFormUtility.DoShowHelp(Me, hlpWizardBase)
        End Sub

    End Class
End Namespace
