' Routes edits on the print overlay, stamp and header/footer controls into DataChengedProcess,
' which receives the sending control's Tag as an integer plus a CConst.TypeProgramKey value naming
' the setting that changed. Adjust-toggle handlers first enable or disable their paired amount
' control through SetControlEnable4AmountAdjust. Stamp handlers first refresh the stamp controls'
' enabled state from the stamp checkbox. On load, ObjectToGUI fills the controls. SetErrorMessage
' writes validation failures into a row of lstSetting.
Imports CConst = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant

Namespace GUI.Setting.Address.ProgramKey.Detail
Partial Public Class FScanSetting
    Inherits System.Windows.Forms.Form

    Private Sub ctlOverLay_P_FontSize_DataChanged(sender As System.Object, e As System.EventArgs)
        ' DirectCast throws if sender is not a Control. CType turns a Tag of Nothing into 0 and
        ' throws on a non-numeric Tag, so every wired control needs an integer-like Tag.
        DataChengedProcess(CType(DirectCast(sender, Control).Tag, Integer), CConst.TypeProgramKey.ctlOverLay_P_FontSize)
    End Sub

    Private Sub ctlOverLay_P_FontType_DataChanged(sender As System.Object, e As System.EventArgs)
        DataChengedProcess(CType(DirectCast(sender, Control).Tag, Integer), CConst.TypeProgramKey.ctlOverLay_P_FontType)
    End Sub

    Private Sub ctlOverLay_P_PrintPos_DataChanged(sender As System.Object, e As System.EventArgs)
        DataChengedProcess(CType(DirectCast(sender, Control).Tag, Integer), CConst.TypeProgramKey.ctlOverLay_P_PrintPos)
    End Sub

    Private Sub ctlOverLay_P_SetAdjustLR_DataChanged(sender As System.Object, e As System.EventArgs)
        ' GetValue returns a string, and only the exact text "False" (CStr(False)) disables the
        ' amount control; any other string, including an empty one, enables it. The enable update
        ' runs before the change is recorded.
        SetControlEnable4AmountAdjust(CBool(IIf(ctlOverLay_P_SetAdjustLR.GetValue() = CStr(False), False, True)), CConst.TypeProgramKey.ctlOverLay_P_AmountAdjustLR)
        DataChengedProcess(CType(DirectCast(sender, Control).Tag, Integer), CConst.TypeProgramKey.ctlOverLay_P_SetAdjustLR)
    End Sub

    ''' <summary>
    ''' Takes only sender, so it is attached to a one-argument delegate rather than a standard
    ''' EventHandler.
    ''' </summary>
    Private Sub ctlOverLay_P_AmountAdjustLR_DataChanged(sender As Object)
        DataChengedProcess(CType(DirectCast(sender, Control).Tag, Integer), CConst.TypeProgramKey.ctlOverLay_P_AmountAdjustLR)
    End Sub

    Private Sub ctlOverLay_P_SetAdjustTB_DataChanged(sender As System.Object, e As System.EventArgs)
        ' Same rule as the left/right toggle: anything other than "False" enables the top/bottom
        ' amount control.
        SetControlEnable4AmountAdjust(CBool(IIf(ctlOverLay_P_SetAdjustTB.GetValue() = CStr(False), False, True)), CConst.TypeProgramKey.ctlOverLay_P_AmountAdjustTB)
        DataChengedProcess(CType(DirectCast(sender, Control).Tag, Integer), CConst.TypeProgramKey.ctlOverLay_P_SetAdjustTB)
    End Sub

    Private Sub ctlOverLay_P_AmountAdjustTB_DataChanged(sender As Object)
        DataChengedProcess(CType(DirectCast(sender, Control).Tag, Integer), CConst.TypeProgramKey.ctlOverLay_P_AmountAdjustTB)
    End Sub

    Private Sub ctlOverLay_S_DataChanged(sender As System.Object, e As System.EventArgs)
        ' The stamp enable state is read from ctlOverLay_S.chkData_Acs, not from sender, so it is
        ' reapplied on every stamp data change.
        SetControlEnablePrintOverLay_Stamp(ctlOverLay_S.chkData_Acs.Checked)
        DataChengedProcess(CType(DirectCast(sender, Control).Tag, Integer), CConst.TypeProgramKey.ctlOverLay_S)
    End Sub

    Private Sub ctlOverLay_S_TypeSelect_DataChanged(sender As System.Object, e As System.EventArgs)
        ' Changing the stamp type also re-derives control enabling from the same checkbox, so the
        ' dependent controls stay consistent with the current selection.
        SetControlEnablePrintOverLay_Stamp(ctlOverLay_S.chkData_Acs.Checked)
        DataChengedProcess(CType(DirectCast(sender, Control).Tag, Integer), CConst.TypeProgramKey.ctlOverLay_S_TypeSelect)
    End Sub

    Private Sub ctlOverLay_S_StampTypeUser_DataChanged(sender As System.Object, e As System.EventArgs)
        DataChengedProcess(CType(DirectCast(sender, Control).Tag, Integer), CConst.TypeProgramKey.ctlOverLay_S_StampTypeUser)
    End Sub

    Private Sub ctlHeaderFooter_DataChanged(sender As System.Object, e As System.EventArgs)
        DataChengedProcess(CType(DirectCast(sender, Control).Tag, Integer), CConst.TypeProgramKey.ctlHeaderFooter)
    End Sub

    Private Sub ctlOverLay_S_StampType_DataChanged(sender As System.Object, e As System.EventArgs)
        DataChengedProcess(CType(DirectCast(sender, Control).Tag, Integer), CConst.TypeProgramKey.ctlOverLay_S_StampType)
    End Sub

    Private Sub ctlOverLay_S_Color_DataChanged(sender As System.Object, e As System.EventArgs)
        DataChengedProcess(CType(DirectCast(sender, Control).Tag, Integer), CConst.TypeProgramKey.ctlOverLay_S_Color)
    End Sub

    Private Sub ctlOverLay_S_PrintPage_DataChanged(sender As System.Object, e As System.EventArgs)
        DataChengedProcess(CType(DirectCast(sender, Control).Tag, Integer), CConst.TypeProgramKey.ctlOverLay_S_PrintPage)
    End Sub

    Private Sub ctlOverLay_S_FontSize_DataChanged(sender As System.Object, e As System.EventArgs)
        DataChengedProcess(CType(DirectCast(sender, Control).Tag, Integer), CConst.TypeProgramKey.ctlOverLay_S_FontSize)
    End Sub

    Private Sub ctlOverLay_S_PrintPos_DataChanged(sender As System.Object, e As System.EventArgs)
        DataChengedProcess(CType(DirectCast(sender, Control).Tag, Integer), CConst.TypeProgramKey.ctlOverLay_S_PrintPos)
    End Sub

    Private Sub ctlOverLay_S_SetAdjustLR_DataChanged(sender As System.Object, e As System.EventArgs)
        ' For the stamp overlay, "False" disables the stamp left/right amount control and anything
        ' else enables it.
        SetControlEnable4AmountAdjust(CBool(IIf(ctlOverLay_S_SetAdjustLR.GetValue() = CStr(False), False, True)), CConst.TypeProgramKey.ctlOverLay_S_AmountAdjustLR)
        DataChengedProcess(CType(DirectCast(sender, Control).Tag, Integer), CConst.TypeProgramKey.ctlOverLay_S_SetAdjustLR)
    End Sub

    Private Sub ctlOverLay_S_AmountAdjustLR_DataChanged(sender As Object)
        DataChengedProcess(CType(DirectCast(sender, Control).Tag, Integer), CConst.TypeProgramKey.ctlOverLay_S_AmountAdjustLR)
    End Sub

    Private Sub ctlOverLay_S_SetAdjustTB_DataChanged(sender As System.Object, e As System.EventArgs)
        ' Mirrors the left/right case for the stamp's top/bottom amount control.
        SetControlEnable4AmountAdjust(CBool(IIf(ctlOverLay_S_SetAdjustTB.GetValue() = CStr(False), False, True)), CConst.TypeProgramKey.ctlOverLay_S_AmountAdjustTB)
        DataChengedProcess(CType(DirectCast(sender, Control).Tag, Integer), CConst.TypeProgramKey.ctlOverLay_S_SetAdjustTB)
    End Sub

    Private Sub ctlOverLay_S_AmountAdjustTB_DataChanged(sender As Object)
        DataChengedProcess(CType(DirectCast(sender, Control).Tag, Integer), CConst.TypeProgramKey.ctlOverLay_S_AmountAdjustTB)
    End Sub

    ''' <summary>
    ''' Form FScanSetting load 処理 
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントデータ</param>
    Private Sub FSendDetailModeSetting_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        'Convert Object To UI 
        ObjectToGUI()

    End Sub

    ''' <summary>
    ''' Alt+F4 goes through btnCancel.PerformClick, so closing by keyboard follows the same cancel
    ''' path as clicking the button.
    ''' </summary>
    Private Sub FScanSetting_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If (e.Alt AndAlso e.KeyCode = Keys.F4) Then
            btnCancel.PerformClick()
        End If
    End Sub
    Private Sub lnkHelp_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
        'ヘルプ呼び出し
        Library.CFormUtility.DoShowHelp(Me, hlpComSetting)
    End Sub


    ''' <summary>
    ''' strListIndex is parsed with CInt. For example, "3" targets row 3. A non-numeric string or an
    ''' out-of-range row throws.
    ''' </summary>
    Private Sub SetErrorMessage(ByVal strListIndex As String, ByVal objErrorListItem As Define.ErrorListItem)
        Dim strErrorMessage As String
        ' ToResource gives a resource key built from the error status and its format pattern
        ' value; GetResource below turns it into display text.
        strErrorMessage = Utility.CValidateError.ToResource(objErrorListItem.ErrorStatus, objErrorListItem.ErrorFormatPatternValue)
        With Me.lstSetting.Items(CInt(strListIndex))
            ' Column 4 collects messages. An empty cell takes the first message, and later calls
            ' append ", " plus the next message, so two errors on one row read "A, B".
            If .SubItems(4).Text = "" Then
                .SubItems(4).Text = GetResource(strErrorMessage)
            Else
                .SubItems(4).Text += ", " & GetResource(strErrorMessage)
            End If
            ' Column 0 is set to the EditMode_Error text on every call, marking the row as failed
            ' whatever it showed before.
            .SubItems(0).Text = GetResource("EditMode_Error")
        End With
    End Sub
End Class
End Namespace
