Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library

Namespace GUI.Setting.Authentication.User
    ''' <summary>
    ''' Bulk upper limits for users: which entries (selected or all), how the new limit is worked
    ''' out (counter plus value, or limit plus value), the values for total, colour and
    ''' black-and-white, and whether a limit that is off is switched on. CResultCounterLimitSetting
    ''' checks the entries; Result carries them to the panel. Track.FCounterLimit is the same for
    ''' departments.
    ''' </summary>
    Public Class FCounterLimit
        Inherits Form

        ''' <summary>
        ''' Each field is named in the constructor so that CFormUtility.SetControlStyle finds its
        ''' text and tool tip under the type's full name and the names of the controls that hold it.
        ''' </summary>
        Friend lblCntLmtSetting_No As New Label()
        Friend grpLmtTarget_No As New GroupBox()
        Friend rdoSelectLimit_Acs As New RadioButton()
        Friend rdoAllLimit_Acs As New RadioButton()
        Friend grpSetMethod As New GroupBox()
        Friend rdoAddToCounter_Acs As New RadioButton()
        Friend rdoAddToLimit_Acs As New RadioButton()
        Friend grpAddValue As New GroupBox()
        Friend chkLimitTotal_Acs As New CheckBox()
        Friend chkLimitColor_Acs As New CheckBox()
        Friend chkLimitBw_Acs As New CheckBox()
        Friend cmbLimitTotal As New ComboBox()
        Friend cmbLimitColor As New ComboBox()
        Friend cmbLimitBw As New ComboBox()
        Friend lblLimitTotalMaxLength As New Label()
        Friend lblLimitColorMaxLength As New Label()
        Friend lblLimitBwMaxLength As New Label()
        Friend chkForceUpdateSetting_Acs As New CheckBox()
        Friend pnlButtons As New Panel()
        Friend WithEvents btnOK As New Button()
        Friend WithEvents btnCancel As New Button()
        Private ttpToolTip As New ToolTip()

        Private myMessageBox As CMessageBox
        ''' <summary>
        ''' This one instance lives as long as the form: the constructor hands it the value controls
        ''' and btnOK_Click fills in its settings, so Result always returns this same object.
        ''' </summary>
        Private myResult As New CResultCounterLimitSetting()

        ''' <summary>objDefine: the definitions of the limits (Validater.DefAuth_AuthUserSetting or DefAuth_TrackSetting).</summary>
        Public Sub New(ByVal objParameterInfo As CParameterInfo, ByVal objDefine As Object, ByVal intSelectedCount As Integer)
            ' names and ctls are paired by index, so both need the same 21 entries in the same
            ' order. A control added to only one array gets a wrong name, or names(i) runs out of
            ' range.
            Dim names() As String = {"lblCntLmtSetting_No", "grpLmtTarget_No", "rdoSelectLimit_Acs", "rdoAllLimit_Acs", "grpSetMethod", "rdoAddToCounter_Acs", "rdoAddToLimit_Acs", _
                                     "grpAddValue", "chkLimitTotal_Acs", "chkLimitColor_Acs", "chkLimitBw_Acs", "cmbLimitTotal", "cmbLimitColor", "cmbLimitBw", _
                                     "lblLimitTotalMaxLength", "lblLimitColorMaxLength", "lblLimitBwMaxLength", "chkForceUpdateSetting_Acs", "pnlButtons", "btnOK", "btnCancel"}
            Dim ctls() As Control = {lblCntLmtSetting_No, grpLmtTarget_No, rdoSelectLimit_Acs, rdoAllLimit_Acs, grpSetMethod, rdoAddToCounter_Acs, rdoAddToLimit_Acs, _
                                     grpAddValue, chkLimitTotal_Acs, chkLimitColor_Acs, chkLimitBw_Acs, cmbLimitTotal, cmbLimitColor, cmbLimitBw, _
                                     lblLimitTotalMaxLength, lblLimitColorMaxLength, lblLimitBwMaxLength, chkForceUpdateSetting_Acs, pnlButtons, btnOK, btnCancel}
            For i As Integer = 0 To ctls.Length - 1
                ctls(i).Name = names(i)
            Next
            lblCntLmtSetting_No.SetBounds(12, 8, 440, 20)
            grpLmtTarget_No.SetBounds(12, 32, 440, 48)
            rdoSelectLimit_Acs.SetBounds(12, 18, 200, 22)
            rdoAllLimit_Acs.SetBounds(220, 18, 200, 22)
            grpLmtTarget_No.Controls.AddRange(New Control() {rdoSelectLimit_Acs, rdoAllLimit_Acs})
            grpSetMethod.SetBounds(12, 84, 440, 48)
            rdoAddToCounter_Acs.SetBounds(12, 18, 200, 22)
            rdoAddToLimit_Acs.SetBounds(220, 18, 200, 22)
            grpSetMethod.Controls.AddRange(New Control() {rdoAddToCounter_Acs, rdoAddToLimit_Acs})
            grpAddValue.SetBounds(12, 136, 440, 104)
            ' y is the top of each value row inside grpAddValue. It is 18, 46 and 74 for total,
            ' colour and black-and-white, which fits the group's height of 104.
            Dim y As Integer = 18
            For Each row As Control() In New Control()() {New Control() {chkLimitTotal_Acs, cmbLimitTotal, lblLimitTotalMaxLength}, _
                                                          New Control() {chkLimitColor_Acs, cmbLimitColor, lblLimitColorMaxLength}, _
                                                          New Control() {chkLimitBw_Acs, cmbLimitBw, lblLimitBwMaxLength}}
                row(0).SetBounds(12, y, 180, 22)
                row(1).SetBounds(200, y, 120, 22)
                ' The max-length label sits 3 pixels lower than the check box and combo on its
                ' row.
                row(2).SetBounds(328, y + 3, 100, 20)
                grpAddValue.Controls.AddRange(row)
                y += 28
            Next
            chkForceUpdateSetting_Acs.SetBounds(12, 246, 440, 22)
            pnlButtons.Dock = DockStyle.Bottom
            pnlButtons.Height = 40
            btnOK.SetBounds(260, 8, 90, 24)
            btnCancel.SetBounds(360, 8, 90, 24)
            ' Only Cancel closes the form by itself. OK has no DialogResult, so btnOK_Click can
            ' keep the dialog open when the check fails.
            btnCancel.DialogResult = DialogResult.Cancel
            pnlButtons.Controls.AddRange(New Control() {btnOK, btnCancel})
            Me.Controls.AddRange(New Control() {lblCntLmtSetting_No, grpLmtTarget_No, grpSetMethod, grpAddValue, chkForceUpdateSetting_Acs, pnlButtons})
            Me.ClientSize = New Size(464, 320)
            Me.FormBorderStyle = FormBorderStyle.FixedDialog
            Me.MaximizeBox = False
            Me.MinimizeBox = False
            Me.ShowInTaskbar = False
            Me.StartPosition = FormStartPosition.CenterParent
            Me.AcceptButton = btnOK
            Me.CancelButton = btnCancel

            ' The title comes from the parameter info; the box shows the error text that Varidator
            ' returns.
            myMessageBox = New CMessageBox(objParameterInfo.MessageBoxTitle)
            CFormUtility.SetControlStyle(Me, ttpToolTip)
            ' The selected entries are offered only when some are selected.
            rdoSelectLimit_Acs.Enabled = intSelectedCount > 0
            ' With 3 entries selected, the choice starts on them. With 0 the option is disabled
            ' and All is checked, so SelectedItem can only be chosen when something is selected.
            rdoSelectLimit_Acs.Checked = intSelectedCount > 0
            rdoAllLimit_Acs.Checked = intSelectedCount = 0
            ' The method starts as counter plus value. btnOK_Click maps every state except
            ' rdoAddToLimit_Acs checked to AddCounterValue.
            rdoAddToCounter_Acs.Checked = True
            ' This must run before the dialog is shown, because Varidator in btnOK_Click takes no
            ' arguments and can only judge what myResult already holds, such as what is passed
            ' here.
            myResult.SetControls(cmbLimitTotal, chkLimitTotal_Acs, lblLimitTotalMaxLength, _
                                 cmbLimitColor, chkLimitColor_Acs, lblLimitColorMaxLength, _
                                 cmbLimitBw, chkLimitBw_Acs, lblLimitBwMaxLength, objDefine)
        End Sub

        ''' <summary>The entries as accepted with OK.</summary>
        Public ReadOnly Property Result() As CResultCounterLimitSetting
            Get
                ' Target, CalculationMethod, the three values and SettingOffToOn are set only in
                ' btnOK_Click after the check passes, so callers read them once ShowDialog has
                ' returned OK.
                Return myResult
            End Get
        End Property

        ''' <summary>
        ''' Refuses entries CResultCounterLimitSetting finds wrong; an unticked value stays
        ''' untouched (-1).
        ''' </summary>
        Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
            ' An empty string means the entries passed.
            Dim strError As String = myResult.Varidator()
            If strError <> "" Then
                myMessageBox.ShowErrorMsg(Me, strError)
                ' Returning leaves DialogResult unset, so the dialog stays open with the entries
                ' as typed.
                Return
            End If
            With myResult
                ' Selected entries are used only when that option is checked, which the
                ' constructor allows only when at least one entry was selected.
                .Target = If(rdoSelectLimit_Acs.Checked, CResultCounterLimitSetting.TargetType.SelectedItem, CResultCounterLimitSetting.TargetType.AllItem)
                .CalculationMethod = If(rdoAddToLimit_Acs.Checked, CResultCounterLimitSetting.CalculationMethodType.AddOriginalLimitValue, CResultCounterLimitSetting.CalculationMethodType.AddCounterValue)
                ' Example: total ticked with "500" gives 500, while unticked gives -1 whatever the
                ' combo shows. CInt runs only after Varidator has passed.
                .SettingValueTotal = If(chkLimitTotal_Acs.Checked, CInt(cmbLimitTotal.Text), -1)
                .SettingValueColor = If(chkLimitColor_Acs.Checked, CInt(cmbLimitColor.Text), -1)
                .SettingValueBw = If(chkLimitBw_Acs.Checked, CInt(cmbLimitBw.Text), -1)
                .SettingOffToOn = chkForceUpdateSetting_Acs.Checked
            End With
            ' Setting DialogResult on a modal form closes it and makes ShowDialog return OK.
            Me.DialogResult = DialogResult.OK
        End Sub
    End Class
End Namespace
