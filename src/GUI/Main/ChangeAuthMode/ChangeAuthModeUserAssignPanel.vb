Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Namespace GUI.Main.ChangeAuthMode
''' <summary>
''' Wizard step that divides the device's entries (MaxEntry) between users and departments: the
''' number given to users is stored in AuthMode.AssignedAuthUser, departments get the rest. The
''' users and departments already registered must still fit.
''' </summary>
Public Class ChangeAuthModeUserAssignPanel
    Inherits System.Windows.Forms.UserControl
    Implements IWizardPanel

    Private lblMaxEntry As New Label()
    Private lblMaxEntryCount_No As New Label()
    Private lblUserCountSetting_Acs As New Label()
    ''' <summary>
    ''' WithEvents lets the ValueChanged handler refresh the department count while the user edits.
    ''' </summary>
    Private WithEvents nudUserCount As New NumericUpDown()
    Private lblUserCountRange_No As New Label()
    Private lblTrackCount_No As New Label()
    Private ToolTip1 As New ToolTip()

    Private m_WizardSetting As CWizardSetting
    ''' <summary>
    ''' Total entries, read once in the WizardSetting setter and reused by showTrackCount.
    ''' </summary>
    Private m_MaxEntry As Integer

    Public Sub New()
        MyBase.New()
        ' Lays out two label pairs 32 pixels apart, at y 16 and 48; the box sits between the
        ' second pair at y 48.
        Dim y As Integer = 16
        For Each pair As Label() In New Label()() {New Label() {lblMaxEntry, lblMaxEntryCount_No}, _
                                                   New Label() {lblUserCountSetting_Acs, lblUserCountRange_No}}
            pair(0).SetBounds(16, y, 240, 20)
            pair(1).SetBounds(380, y, 180, 20)
            y += 32
        Next
        nudUserCount.SetBounds(264, 48, 100, 20)
        lblTrackCount_No.SetBounds(16, 80, 540, 20)
        Me.Controls.AddRange(New Control() {lblMaxEntry, lblMaxEntryCount_No, lblUserCountSetting_Acs, nudUserCount, lblUserCountRange_No, lblTrackCount_No})
        lblMaxEntry.Text = CResource.GetResource("GUI.Main.ChangeAuthMode.ChangeAuthModeUserAssignPanel.lblMaxEntry", "", "")
        lblUserCountSetting_Acs.Text = CResource.GetResource("GUI.Main.ChangeAuthMode.ChangeAuthModeUserAssignPanel.lblUserCountSetting_Acs", "", "")
        Me.Size = New Size(576, 300)
        CFormUtility.SetControlStyle(Me, ToolTip1)
    End Sub

#Region " IWizardPanel "
    ReadOnly Property CaptionCancel() As String Implements IWizardPanel.CaptionCancel
        Get
            Return ""
        End Get
    End Property

    ReadOnly Property CaptionNext() As String Implements IWizardPanel.CaptionNext
        Get
            Return ""
        End Get
    End Property

    ''' <summary>
    ''' Every button stays enabled on this page; the range of the box is the only check.
    ''' </summary>
    ReadOnly Property EnableBack() As Boolean Implements IWizardPanel.EnableBack
        Get
            Return True
        End Get
    End Property

    ReadOnly Property EnableCancel() As Boolean Implements IWizardPanel.EnableCancel
        Get
            Return True
        End Get
    End Property

    ReadOnly Property EnableNext() As Boolean Implements IWizardPanel.EnableNext
        Get
            Return True
        End Get
    End Property

    Public Event OnNextEvent() Implements IWizardPanel.OnNextEvent
    Public Event OnButtonEnableChanged() Implements IWizardPanel.OnButtonEnableChanged

    ''' <summary>Setting it shows the current division of the entries.</summary>
    Public Property WizardSetting() As CWizardSetting Implements IWizardPanel.WizardSetting
        Get
            Return m_WizardSetting
        End Get
        Set(ByVal Value As CWizardSetting)
            m_WizardSetting = Value
            With m_WizardSetting.Device.DeviceData.Authentication
                ' Val reads the leading number of the text, and text with none gives 0.
                m_MaxEntry = CInt(Val(.AuthCapability.MaxEntry))
                ' Room stays for at least one user and one department, and for those registered.
                nudUserCount.Minimum = Math.Max(1, .UserCollection.GetEntryCount())
                ' The upper bound keeps room for the registered departments, at least one, but
                ' never falls below the lower bound. Example: MaxEntry 500, 3 users and 40
                ' departments give a range of 3 to 460; if more are registered than fit, both
                ' bounds are equal.
                nudUserCount.Maximum = Math.Max(nudUserCount.Minimum, m_MaxEntry - Math.Max(1, .TrackCollection.GetEntryCount()))
                ' The stored share is clamped into the range before being assigned, since
                ' NumericUpDown throws when Value is outside Minimum and Maximum. A stored 600
                ' becomes 460 and a stored 0 becomes 3 in the example above.
                nudUserCount.Value = Math.Min(nudUserCount.Maximum, Math.Max(nudUserCount.Minimum, CInt(Val(.AuthSetting.AuthMode.AssignedAuthUser))))
            End With
            lblMaxEntryCount_No.Text = CStr(m_MaxEntry)
            lblUserCountRange_No.Text = String.Format("({0} - {1})", nudUserCount.Minimum, nudUserCount.Maximum)
            ' Setting Value raises ValueChanged only when the value changes, so the label is
            ' refreshed here as well; m_MaxEntry is already set for either call.
            showTrackCount()
        End Set
    End Property

    ''' <summary>Stores the users' share (the box keeps it within the range).</summary>
    Public Function DoNext(ByVal strMessageBoxTitle As String) As Boolean Implements IWizardPanel.DoNext
        ' Only the users' share is stored; the departments' share is whatever remains of MaxEntry.
        m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.AssignedAuthUser = CStr(nudUserCount.Value)
        ' Never refuses: the box cannot hold a value outside the range set above.
        Return True
    End Function
#End Region

    Private Sub showTrackCount()
        ' Departments get the entries users do not. Example: MaxEntry 500 with 120 for users shows
        ' 380.
        lblTrackCount_No.Text = CResource.GetResource("GUI.Main.ChangeAuthMode.ChangeAuthModeUserAssignPanel.grpTrack.lblTrackAfter", "", "") & " " & CStr(m_MaxEntry - nudUserCount.Value)
    End Sub

    Private Sub nudUserCount_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nudUserCount.ValueChanged
        showTrackCount()
    End Sub

End Class
End Namespace
