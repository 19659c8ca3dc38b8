Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common

Namespace GUI.Setting.Address.UserControl
''' <summary>
''' A size value with its unit. The value is kept as the text the device data holds; DataChanged
''' is raised on every edit.
''' </summary>
Public Class UCtlSizeSetting

    Public Event DataChanged(ByVal sender As Object)

    Public Property UnitText() As String
        Get
            Return lblUnit.Text
        End Get
        Set(ByVal Value As String)
            lblUnit.Text = Value
        End Set
    End Property

    Public Sub SetData(ByVal strValue As String)
        txtData.Text = CreateValueList(strValue)
    End Sub

    Public Sub GetData(ByRef strValue As String)
        strValue = txtData.Text
    End Sub

    Public Function GetValue() As String
        Return txtData.Text
    End Function

    ''' <summary>
    ''' The value followed by its unit, for the settings list.
    ''' </summary>
    Public Function GetText() As String
        Return txtData.Text & " " & lblUnit.Text
    End Function

    ''' <summary>
    ''' Numbers are normalised through CDbl ("2.50" gives "2.5"); an empty or unreadable value is
    ''' given as "0".
    ''' </summary>
    Public Function CreateValueList(ByVal strValue As String) As String
        If strValue Is Nothing OrElse Not IsNumeric(strValue) Then
            Return "0"
        End If
        Return CDbl(strValue).ToString
    End Function

    ''' <summary>
    ''' コントロールの初期化
    ''' </summary>
    ''' <param name="objDefineItem">定義情報</param>
    ''' <param name="strResource">項目のリソースキー</param>
    ''' <param name="enmUnitType">単位タイプ</param>
    ''' <param name="strTitle">項目名</param>
    Public Sub InitControl(ByVal objDefineItem As CDefineItem, ByVal strResource As String, _
                           ByVal enmUnitType As CEnumDefine.UnitType, ByVal strTitle As String, _
                           ByVal enmNumericType As CEnumDefine.NumericType, ByVal enmSendGroup As CEnumDefine.SendGroupType)
        Dim lblTitle As New Label
        lblTitle.Text = strTitle
        txtData.InitControl(objDefineItem, UserComponent.PsaInputText.ControlType.NumericAndPeriod, lblTitle, Nothing, New ToolTip)
        Select Case enmUnitType
            Case CEnumDefine.UnitType.MILLI, CEnumDefine.UnitType.UnitTypeMetric
                lblUnit.Text = "mm"
            Case Else
                lblUnit.Text = "inch"
        End Select
    End Sub

    Private Sub txtData_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtData.TextChanged
        RaiseEvent DataChanged(Me)
    End Sub

End Class
End Namespace
