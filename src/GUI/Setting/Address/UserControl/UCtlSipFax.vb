Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter

Namespace GUI.Setting.Address.UserControl
''' <summary>
''' Edits the destination of a SIP fax entry.
''' </summary>
Public Class UCtlSipFax

    ''' <summary>
    ''' The phone number is the only field. ObjectToGUI and GUIToObject copy it in opposite
    ''' directions with no check.
    ''' </summary>
    Public Sub ObjectToGUI(ByVal objSipFaxMode As CAddressInfo.CSipFaxMode)
        Me.txtPhoneNumber.Text = objSipFaxMode.PhoneNumber
    End Sub

    Public Sub GUIToObject(ByRef objSipFaxMode As CAddressInfo.CSipFaxMode)
        objSipFaxMode.PhoneNumber = Me.txtPhoneNumber.Text
    End Sub

    Public Sub InitControl(ByVal objDefine As Define.Objects.Address.Parameter.ProgramKey.CSipFaxMode, _
                           ByRef objLabelNecessary As Label, _
                           ByRef objToolTip As ToolTip)
        ' The number uses the NamePath input type, like the host and folder boxes of the SMB and
        ' FTP controls, along with the shared required-field label and tool tip.
        Me.txtPhoneNumber.InitControl(objDefine.PhoneNumber, UserComponent.PsaInputText.ControlType.NamePath, Me.lblPhoneNumber_Acs, objLabelNecessary, objToolTip)
    End Sub

End Class
End Namespace
