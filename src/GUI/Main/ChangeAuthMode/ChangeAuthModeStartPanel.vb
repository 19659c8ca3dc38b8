Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Namespace GUI.Main.ChangeAuthMode
    ''' <summary>
    ''' First wizard page; it only shows the introduction text. Back is disabled, and DoNext always
    ''' returns True, so Next is never blocked here.
    ''' </summary>
    Public Class ChangeAuthModeStartPanel
        Implements IWizardPanel


#Region " Windows Form"
        ''' <summary>
        ''' The constructor builds the designer controls first and then applies the shared styling,
        ''' so a new panel is ready to show as soon as it exists.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            InitializeComponent()
            ' Must follow InitializeComponent, because that call creates the controls and ToolTip1
            ' which the styling step works on.
            InitControl()
        End Sub

#End Region

#Region "Private"
        Private Sub InitControl()
            ' Styling is handed to the shared CFormUtility helper, which gets this panel together
            ' with its tooltip component.
            Call CFormUtility.SetControlStyle(Me, ToolTip1)
        End Sub
#End Region

#Region "property and Event For Wizard "
#Region "ButtonCaption"
        Public ReadOnly Property CaptionCancel() As String Implements IWizardPanel.CaptionCancel
            Get
                Return ""
            End Get
        End Property
        Public ReadOnly Property CaptionNext() As String Implements IWizardPanel.CaptionNext
            Get
                Return ""
            End Get
        End Property
#End Region

        ''' <summary>
        ''' All three Enable flags return constants, so this page's button states never change while
        ''' it is shown.
        ''' </summary>
        Public ReadOnly Property EnableBack() As Boolean Implements IWizardPanel.EnableBack
            Get
                Return False
            End Get
        End Property
        Public ReadOnly Property EnableCancel() As Boolean Implements IWizardPanel.EnableCancel
            Get
                ' Cancel stays available, so the user can leave the wizard from its very first
                ' page.
                Return True
            End Get
        End Property
        Public ReadOnly Property EnableNext() As Boolean Implements IWizardPanel.EnableNext
            Get
                Return True
            End Get
        End Property
        Public Event OnNextEvent As IWizardPanel.OnNextEventEventHandler Implements IWizardPanel.OnNextEvent
        '-----------------------------------------------------------------------
        'プロパティ設定時にメソッドが呼ばれる
        '-----------------------------------------------------------------------
        Private m_WizardSetting As CWizardSetting
        ''' <summary>
        ''' Unlike the mode-selection page, reading WizardSetting here has no side effect; the
        ''' setting is passed through as set.
        ''' </summary>
        Public Property WizardSetting() As CWizardSetting Implements IWizardPanel.WizardSetting
            Get
                Return m_WizardSetting
            End Get
            Set(ByVal Value As CWizardSetting)
                ' The value is stored as given, without any check; Nothing is accepted and the
                ' getter returns it unchanged.
                m_WizardSetting = Value
            End Set
        End Property

        Public Property AuthRestoreSetting As AuthRestore.AuthRestoreSetting
        Public Property SuperRestoreSetting As SuperRestore.CSuperRestoreSetting

        Public Event OnButtonEnableChanged As IWizardPanel.OnButtonEnableChangedEventHandler Implements IWizardPanel.OnButtonEnableChanged

        ''' <summary>
        ''' strMessageBoxTitle is not used, since this page checks no input and so has no message
        ''' box to show.
        ''' </summary>
        Public Function DoNext(ByVal strMessageBoxTitle As String) As Boolean Implements IWizardPanel.DoNext
            Return True
        End Function

#End Region

    End Class
End Namespace
