' Shows a target model as one of two radio buttons, monochrome or color. It converts between that
' choice and the strings "Monochrome" and "Color". When a button becomes checked, it raises
' TargetModelChanged with the matching TargetModelType. Both CheckedChanged handlers pass through
' DoCheckChangedEvent, which drops the unchecking notification, so switching buttons raises the
' event once.
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine
Namespace GUI.Setting.Address.UserControl
Public Class UCtlTargetDevice

    Public Delegate Sub TargetModelEventHandler(ByVal targetModelType As TargetModelType)

    Public Event TargetModelChanged As TargetModelEventHandler

    ''' <summary>
    ''' Switching fires CheckedChanged on the button losing the check and on the one gaining it, and
    ''' only the gaining call, with blnChecked True, raises the event.
    ''' </summary>
    Private Sub DoCheckChangedEvent(ByVal blnChecked As Boolean, _
                                    ByVal objTargetModelType As TargetModelType)
        If blnChecked Then
            RaiseEvent TargetModelChanged(objTargetModelType)
        End If
    End Sub

    ''' <summary>
    ''' Any other string leaves both buttons unchanged; because setting Checked fires
    ''' CheckedChanged, loading a different value here also raises TargetModelChanged.
    ''' </summary>
    Public Sub ObjectToGUI(ByVal strTargetModel As String)
        Select Case strTargetModel
            Case "Monochrome" : rdoMono_Acs.Checked = True
            Case "Color" : rdoColor_Acs.Checked = True
        End Select
    End Sub

    ''' <summary>
    ''' Only the mono button is tested, so when neither button is checked the result is "Color".
    ''' </summary>
    Public Sub GUIToObject(ByRef strTargetModel As String)
        If rdoMono_Acs.Checked Then
            strTargetModel = "Monochrome"
        Else
            strTargetModel = "Color"
        End If
    End Sub

    Public Sub InitControl(ByRef objToolTip As System.Windows.Forms.ToolTip)
        UserComponent.CRadioButton.InitControl(rdoMono_Acs, objToolTip)
        UserComponent.CRadioButton.InitControl(rdoColor_Acs, objToolTip)
    End Sub

    Private Sub rdoColor_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoColor_Acs.CheckedChanged
        DoCheckChangedEvent(rdoColor_Acs.Checked, TargetModelType.Color)
    End Sub

    Private Sub rdoMono_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoMono_Acs.CheckedChanged
        DoCheckChangedEvent(rdoMono_Acs.Checked, TargetModelType.Monochrome)
    End Sub

    Public Property ColorEnabled() As Boolean
        Set(ByVal value As Boolean)
            rdoColor_Acs.Enabled = value
        End Set
        Get
            Return rdoColor_Acs.Enabled
        End Get
    End Property

    Public Property MonoEnabled() As Boolean
        Set(ByVal value As Boolean)
            rdoMono_Acs.Enabled = value
        End Set
        Get
            Return rdoMono_Acs.Enabled
        End Get
    End Property

End Class
End Namespace
