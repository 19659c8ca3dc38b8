Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library

Namespace GUI.Setting.Authentication.User
    ''' <summary>
    ''' Asks whose counters to clear: the selected users or all of them. Track.FCounterClear is
    ''' the same for departments.
    ''' </summary>
    Public Class FCounterClear
        Inherits Form

        ''' <summary>
        ''' Each control gets its Name in the constructor. CFormUtility.SetControlStyle builds the
        ''' resource key for a control's text and tool tip from these names, e.g. the type's full
        ''' name plus ".grpClearTarget.rdoSelectClear_Acs".
        ''' </summary>
        Friend lblCounterClear As New Label()
        Friend grpClearTarget As New GroupBox()
        Friend rdoSelectClear_Acs As New RadioButton()
        Friend rdoAllClear_Acs As New RadioButton()
        Friend pnlButtons As New Panel()
        Friend btnOK As New Button()
        Friend btnCancel As New Button()
        Private ttpToolTip As New ToolTip()

        Public Sub New(ByVal objParameterInfo As CParameterInfo, ByVal intSelectedCount As Integer)
            ' The names must be set before SetControlStyle runs. Without a name, the key ends in
            ' "." and the control finds no resource text.
            lblCounterClear.Name = "lblCounterClear"
            grpClearTarget.Name = "grpClearTarget"
            rdoSelectClear_Acs.Name = "rdoSelectClear_Acs"
            rdoAllClear_Acs.Name = "rdoAllClear_Acs"
            pnlButtons.Name = "pnlButtons"
            btnOK.Name = "btnOK"
            btnCancel.Name = "btnCancel"
            lblCounterClear.SetBounds(12, 8, 360, 20)
            grpClearTarget.SetBounds(12, 32, 360, 48)
            rdoSelectClear_Acs.SetBounds(12, 18, 160, 22)
            rdoAllClear_Acs.SetBounds(180, 18, 160, 22)
            grpClearTarget.Controls.AddRange(New Control() {rdoSelectClear_Acs, rdoAllClear_Acs})
            pnlButtons.Dock = DockStyle.Bottom
            pnlButtons.Height = 40
            btnOK.SetBounds(180, 8, 90, 24)
            btnOK.DialogResult = DialogResult.OK
            btnCancel.SetBounds(280, 8, 90, 24)
            btnCancel.DialogResult = DialogResult.Cancel
            pnlButtons.Controls.AddRange(New Control() {btnOK, btnCancel})
            ' Everything must be in the form's control tree before SetControlStyle, because it
            ' only walks the Controls collections.
            Me.Controls.AddRange(New Control() {lblCounterClear, grpClearTarget, pnlButtons})
            Me.ClientSize = New Size(384, 130)
            Me.FormBorderStyle = FormBorderStyle.FixedDialog
            Me.MaximizeBox = False
            Me.MinimizeBox = False
            Me.ShowInTaskbar = False
            Me.StartPosition = FormStartPosition.CenterParent
            Me.AcceptButton = btnOK
            Me.CancelButton = btnCancel
            ' Keys start from Me.GetType().FullName, so a Track.FCounterClear built through this
            ' constructor reads its texts under its own type name.
            CFormUtility.SetControlStyle(Me, ttpToolTip)
            ' With 3 entries selected, the choice starts on the selected ones. With 0 it is
            ' disabled and All is checked, so Target returns SelectedItem only when something was
            ' selected.
            rdoSelectClear_Acs.Enabled = intSelectedCount > 0
            rdoSelectClear_Acs.Checked = intSelectedCount > 0
            rdoAllClear_Acs.Checked = intSelectedCount = 0
        End Sub

        Public ReadOnly Property Target() As CResultCounterLimitSetting.TargetType
            Get
                ' Both radio buttons share one group box, so when the selected one is not checked
                ' the answer is AllItem.
                If rdoSelectClear_Acs.Checked Then Return CResultCounterLimitSetting.TargetType.SelectedItem
                Return CResultCounterLimitSetting.TargetType.AllItem
            End Get
        End Property
    End Class
End Namespace
