Namespace GUI.Setting.Address.UserControl
''' <summary>
''' Zoom: automatic, or separate X and Y ratios. DataChanged is raised on every change.
''' </summary>
Public Class UCtlDetailZoom

    ''' <summary>
    ''' DataChanged is raised by the automatic check box and by both ratio boxes.
    ''' </summary>
    Public Event DataChanged(ByVal sender As Object, ByVal e As EventArgs)

    ''' <summary>
    ''' Automatic gives "True"; otherwise "False,X,Y".
    ''' </summary>
    Public Function CreateValueList(ByVal _AutoInfo As Boolean, ByVal _X As String, ByVal _Y As String) As String
        ' CreateValueList(False, "100", "50") gives "False,100,50". With _AutoInfo True it gives
        ' "True", and the ratios are dropped.
        If _AutoInfo Then
            Return CStr(_AutoInfo)
        Else
            Return CStr(_AutoInfo) & "," & _X & "," & _Y
        End If
    End Function

    Public Function GetValue() As String
        ' The ratio text is passed on as typed. The Numeric type set in InitControl governs what
        ' can be entered.
        Return CreateValueList(chkAuto_Acs.Checked, txtX.Text, txtY.Text)
    End Function

    Public Function GetText(ByVal _AutoValue As String) As String
        If chkAuto_Acs.Checked Then
            Return _AutoValue
        Else
            ' The settings list shows the ratios as "X, Y" with a space, for example "100, 50".
            ' This differs from the comma list that GetValue returns.
            Return txtX.Text & ", " & txtY.Text
        End If
    End Function

    ''' <summary>
    ''' コントロールの初期化
    ''' </summary>
    Public Sub InitControl(ByVal objDefineItem As Define.Objects.Address.Parameter.ProgramKey.CZoom, ByRef objToolTip As ToolTip)
        GUI.UserComponent.CCheckBox.InitControl(chkAuto_Acs, objToolTip)
        ' Each ratio box takes its definition from XYZoom and its caption from the matching label.
        txtX.InitControl(objDefineItem.XYZoom.X, UserComponent.PsaInputText.ControlType.Numeric, lblX_Acs, Nothing, objToolTip)
        txtY.InitControl(objDefineItem.XYZoom.Y, UserComponent.PsaInputText.ControlType.Numeric, lblY_Acs, Nothing, objToolTip)
    End Sub

    Private Sub chkAuto_Acs_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkAuto_Acs.CheckedChanged
        ' Checked means automatic, so the ratios are disabled.
        txtX.Enabled = Not chkAuto_Acs.Checked
        txtY.Enabled = Not chkAuto_Acs.Checked
        RaiseEvent DataChanged(Me, e)
    End Sub

    Private Sub txt_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtX.TextChanged, txtY.TextChanged
        ' One handler serves both ratio boxes, so an edit in either raises DataChanged.
        RaiseEvent DataChanged(Me, e)
    End Sub

End Class
End Namespace
