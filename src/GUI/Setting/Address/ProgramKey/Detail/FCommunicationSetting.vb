Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address

Namespace GUI.Setting.Address.ProgramKey.Detail
''' <summary>
''' The communication settings of a fax program key: whether the key carries its own settings and,
''' if so, ECM, V.34 and overseas transmission.
''' </summary>
Public Class FCommunicationSetting

    Private myParameterInfo As CParameterInfo
    Private myDeviceInfo As CDevice
    ''' <summary>
    ''' The key being edited. OK writes the dialog's values straight into this object, with no copy.
    ''' </summary>
    Private myEditProgramKey As CProgramKey
    ''' <summary>
    ''' Source of the communication values restored when the option is off. It must be set before OK
    ''' is pressed with the option off.
    ''' </summary>
    Private myOriginalProgramKey As CProgramKey

    ''' <summary>
    ''' The parent form is used only to place this dialog.
    ''' </summary>
    Public Sub New(ByVal _Parent As Form, ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As CDevice)
        InitializeComponent()

        myParameterInfo = _ParameterInfo
        myDeviceInfo = _DeviceInfo
        CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_400_240, btnOK, btnCancel, Nothing, _
                                  ttpComSetting, hlpComSetting, myParameterInfo.HelpFolderPath, True, False, True)
        CFormUtility.SetFormPosition(_Parent, Me)
    End Sub

    ''' <summary>編集中のプログラムキー</summary>
    Public Property EditProgramKey() As CProgramKey
        Get
            Return myEditProgramKey
        End Get
        Set(ByVal value As CProgramKey)
            myEditProgramKey = value
        End Set
    End Property

    ''' <summary>元のプログラムキー</summary>
    Public Property OriginalProgramKey() As CProgramKey
        Get
            Return myOriginalProgramKey
        End Get
        Set(ByVal value As CProgramKey)
            myOriginalProgramKey = value
        End Set
    End Property

    ''' <summary>
    ''' Needs EditProgramKey set before the form loads. The two options are set as opposites, so
    ''' exactly one is checked.
    ''' </summary>
    Private Sub ObjectToGUI()
        With myEditProgramKey
            rdoEntryOn_Acs.Checked = .IsEnableCommunicationSetting
            rdoEntryFalse_Acs.Checked = Not .IsEnableCommunicationSetting
            With .FaxConfiguration.FaxCommonMode
                chkEcmOff_Acs.Checked = .IsEcmOFF
                chkV34Off_Acs.Checked = .IsV34ModemOFF
                chkOverseas_Acs.Checked = .IsOverseas
            End With
        End With
        ' Sets the group's enabled state here as well, because the change handler does not fire
        ' when loading leaves the option as it was.
        grpSetting.Enabled = rdoEntryOn_Acs.Checked
    End Sub

    ''' <summary>
    ''' Turned off, the key keeps the original communication values, so edits left in the hidden
    ''' controls are not saved.
    ''' </summary>
    Private Sub GUIToObject(ByVal objProgramKey As CProgramKey)
        ' The on/off choice itself is always saved, whichever branch follows.
        objProgramKey.IsEnableCommunicationSetting = rdoEntryOn_Acs.Checked
        With objProgramKey.FaxConfiguration.FaxCommonMode
            If rdoEntryOn_Acs.Checked Then
                .IsEcmOFF = chkEcmOff_Acs.Checked
                .IsV34ModemOFF = chkV34Off_Acs.Checked
                .IsOverseas = chkOverseas_Acs.Checked
            Else
                ' For example, with ECM ticked on screen but the option off, the saved ECM flag is
                ' the original key's value, not the ticked one.
                .IsEcmOFF = myOriginalProgramKey.FaxConfiguration.FaxCommonMode.IsEcmOFF
                .IsV34ModemOFF = myOriginalProgramKey.FaxConfiguration.FaxCommonMode.IsV34ModemOFF
                .IsOverseas = myOriginalProgramKey.FaxConfiguration.FaxCommonMode.IsOverseas
            End If
        End With
    End Sub

    Private Sub FCommunicationSetting_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ObjectToGUI()
    End Sub

    ''' <summary>
    ''' CheckedChanged fires both when this option becomes checked and when it becomes unchecked, so
    ''' this one handler keeps the group in step with either choice.
    ''' </summary>
    Private Sub rdoEntryOn_Acs_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rdoEntryOn_Acs.CheckedChanged
        grpSetting.Enabled = rdoEntryOn_Acs.Checked
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
        ' Cancel skips this step, which leaves EditProgramKey untouched.
        GUIToObject(myEditProgramKey)
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Private Sub FCommunicationSetting_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles MyBase.KeyDown
        ' Alt+F4 goes through Cancel, so closing this way also returns DialogResult.Cancel.
        If e.Alt AndAlso e.KeyCode = Keys.F4 Then
            btnCancel.PerformClick()
        End If
    End Sub

    Private Sub lnkHelp_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
        CFormUtility.DoShowHelp(Me, hlpComSetting)
    End Sub

End Class
End Namespace
