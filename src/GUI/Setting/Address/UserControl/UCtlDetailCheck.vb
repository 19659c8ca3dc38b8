Namespace GUI.Setting.Address.UserControl
''' <summary>
''' Option checkbox with help text that raises DataChanged on every change.
''' </summary>
Public Class UCtlDetailCheck

#Region "デリゲート定義およびイベント"
    Public Delegate Sub DataChangedEventHandler(sender As Object, e As System.EventArgs)
    Public Event DataChanged As DataChangedEventHandler

    ''' <summary>
    ''' Caption text lives on the checkbox itself, so setting this changes the clickable label.
    ''' </summary>
    Public Property TitleText() As String
        Get
            Return chkData_Acs.Text
        End Get
        Set(value As String)
            chkData_Acs.Text = value
        End Set
    End Property
    ''' <summary>
    ''' Help text is held by the separate label beside the checkbox.
    ''' </summary>
    Public Property HelpText() As String
        Get
            Return lblDetail.Text
        End Get
        Set(value As String)
            lblDetail.Text = value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' This raises DataChanged only if the value actually changes.
    ''' </summary>
    Public Sub SetData(ByVal _Checked As Boolean)
        chkData_Acs.Checked = _Checked
    End Sub

    ''' <summary>
    ''' Hands the state back through the ByRef argument instead of a return value.
    ''' </summary>
    Public Sub GetData(ByRef _Checked As Boolean)
        _Checked = chkData_Acs.Checked
    End Sub

    ''' <summary>
    ''' Maps the checked state to one of two caller-chosen strings, e.g. GetText("1", "0") gives "1"
    ''' when checked and "0" otherwise.
    ''' </summary>
    Public Function GetText(ByVal _CheckedValue As String, ByVal _UnCheckedValue As String) As String
        If chkData_Acs.Checked Then
            Return _CheckedValue
        Else
            Return _UnCheckedValue
        End If
    End Function

    Public Function GetValue() As String
        ' Gives "True" or "False".
        Return CStr(chkData_Acs.Checked)
    End Function

    ''' <summary>
    ''' Passes Me as sender in place of the inner checkbox, so listeners see this control; the
    ''' original event args go through unchanged.
    ''' </summary>
    Private Sub chkData_Acs_CheckedChanged(sender As Object, e As System.EventArgs) Handles chkData_Acs.CheckedChanged
        '親(UCtlDetailSingle)へChangedイベント発生の通知
        RaiseEvent DataChanged(Me, e)
    End Sub

    ''' <summary>
    ''' Setup is left to the shared CCheckBox routine, which gets the inner checkbox and the
    ''' caller's tooltip.
    ''' </summary>
    Public Sub InitControl(ByRef objToolTip As ToolTip)
        GUI.UserComponent.CCheckBox.InitControl(chkData_Acs, objToolTip)
    End Sub

End Class
End Namespace
