Namespace GUI.Setting.Address.UserControl
''' <summary>
''' Book copy on or off with the centre erase width. DataChanged is raised on every change.
''' </summary>
Public Class UCtlDetailBookCopy

    ''' <summary>
    ''' The event has one parameter, and the sender is always this control.
    ''' </summary>
    Public Event DataChanged(ByVal sender As Object)

    Public Property CheckBoxText() As String
        Get
            Return chkSetting_Acs.Text
        End Get
        Set(ByVal Value As String)
            chkSetting_Acs.Text = Value
        End Set
    End Property

    Public Property HelpText() As String
        Get
            Return lblDetail.Text
        End Get
        Set(ByVal Value As String)
            lblDetail.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' Off gives "False"; on gives "True,type,bind,centre".
    ''' </summary>
    Public Function CreateValueList(ByVal _Enable As Boolean, ByVal _BookCopyType As String, ByVal _Bind As String, ByVal _Center As String) As String
        If _Enable Then
            ' For example, on with "Book", "" and "12" gives "True,Book,,12". An empty part still
            ' keeps its comma.
            Return CStr(_Enable) & "," & _BookCopyType & "," & _Bind & "," & _Center
        Else
            ' When off, only "False" is returned, and the other arguments are ignored.
            Return CStr(_Enable)
        End If
    End Function

    Public Function GetValue() As String
        ' The type is always "Book" and the binding is always empty. The result is
        ' "True,Book,,width" or "False".
        Return CreateValueList(chkSetting_Acs.Checked, "Book", "", txtCenter.Text)
    End Function

    ''' <summary>
    ''' Off gives _UnCheckedValue; on with no centre width gives _UnSettingValue.
    ''' </summary>
    Public Function GetText(ByVal _UnCheckedValue As String, ByVal _UnSettingValue As String) As String
        If Not chkSetting_Acs.Checked Then
            Return _UnCheckedValue
        ElseIf txtCenter.Text = "" Then
            Return _UnSettingValue
        Else
            Return txtCenter.Text
        End If
    End Function

    Private Sub chkSetting_Acs_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkSetting_Acs.CheckedChanged
        ' The width box is usable only while book copy is on. The enable state is updated before
        ' listeners are told.
        txtCenter.Enabled = chkSetting_Acs.Checked
        RaiseEvent DataChanged(Me)
    End Sub

    Private Sub txtCenter_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtCenter.TextChanged
        ' Raised on every text change, so typing "12" raises it twice.
        RaiseEvent DataChanged(Me)
    End Sub

End Class
End Namespace
