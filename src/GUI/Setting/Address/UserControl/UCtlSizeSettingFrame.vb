Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common

Namespace GUI.Setting.Address.UserControl
''' <summary>
''' One erase width: a check box that turns it on and the width with its unit. An unchecked width
''' counts as 0. DataChanged is raised on every change.
''' </summary>
Public Class UCtlSizeSettingFrame

    ''' <summary>
    ''' DataChanged is raised by the check box and by edits to the width.
    ''' </summary>
    Public Event DataChanged(ByVal sender As Object)

    Public Property LabelText() As String
        Get
            Return chkSetting_Acs.Text
        End Get
        Set(ByVal Value As String)
            chkSetting_Acs.Text = Value
        End Set
    End Property

    Public Property UnitText() As String
        Get
            Return lblUnit.Text
        End Get
        Set(ByVal Value As String)
            lblUnit.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' A width of 0 (or none) leaves the box unchecked.
    ''' </summary>
    Public Sub SetData(ByVal strValue As String)
        ' OrElse stops early, so CDbl sees only numeric text. "2.50" checks the box and shows
        ' "2.5". "0", "0.0", "abc", an empty string and Nothing all uncheck it and show "0".
        If strValue Is Nothing OrElse Not IsNumeric(strValue) OrElse CDbl(strValue) = 0 Then
            chkSetting_Acs.Checked = False
            txtData.Text = "0"
        Else
            chkSetting_Acs.Checked = True
            txtData.Text = CDbl(strValue).ToString
        End If
        ' The enabled state is set directly because CheckedChanged does not fire when the box
        ' keeps its state. Changing the box or the text here raises DataChanged.
        txtData.Enabled = chkSetting_Acs.Checked
    End Sub

    Public Sub GetData(ByRef strValue As String)
        ' An unchecked width is returned as "0" whatever the box holds. GetValue, by contrast,
        ' returns the raw text even when unchecked.
        If chkSetting_Acs.Checked Then
            strValue = txtData.Text
        Else
            strValue = "0"
        End If
    End Sub

    Public Function GetValue() As String
        Return txtData.Text
    End Function

    Public Function GetText(ByVal _UnSettingValue As String) As String
        If chkSetting_Acs.Checked Then
            ' A checked width of 2.5 in mm shows as "2.5 mm". When unchecked, the caller's text is
            ' shown.
            Return txtData.Text & " " & lblUnit.Text
        Else
            Return _UnSettingValue
        End If
    End Function

    ''' <summary>
    ''' コントロールの初期化
    ''' </summary>
    Public Sub InitControl(ByVal objDefineItem As CDefineItem, ByVal strResource As String, _
                           ByVal enmUnitType As CEnumDefine.UnitType, ByVal enmNumericType As CEnumDefine.NumericType)
        ' The check box serves as the caption of the width box.
        txtData.InitControl(objDefineItem, UserComponent.PsaInputText.ControlType.NumericAndPeriod, chkSetting_Acs, Nothing, New ToolTip)
        Select Case enmUnitType
            ' MILLI and UnitTypeMetric show mm. Every other unit type shows inch.
            Case CEnumDefine.UnitType.MILLI, CEnumDefine.UnitType.UnitTypeMetric
                lblUnit.Text = "mm"
            Case Else
                lblUnit.Text = "inch"
        End Select
    End Sub

    Private Sub chkSetting_Acs_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkSetting_Acs.CheckedChanged
        ' The width box is enabled before DataChanged is raised, so listeners see the new state.
        txtData.Enabled = chkSetting_Acs.Checked
        RaiseEvent DataChanged(Me)
    End Sub

    Private Sub txtData_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtData.TextChanged
        RaiseEvent DataChanged(Me)
    End Sub

End Class
End Namespace
