Option Explicit On 
Option Strict On
Imports DRADEVIO.bt.psa.v4.Plugin

Namespace GUI.Setting.Address.UserControl
''' <summary>
''' Works like UCtlDetailRdoSelect_2item, but the caller supplies the two stored strings instead of
''' them being fixed.
''' </summary>
Public Class UCtlDetailRdoSelect_2itemEx

    Public Delegate Sub DataChangedEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event DataChanged As DataChangedEventHandler

    ' <summary>First item's text.</summary>
    Public Property Rdo1Text() As String
        Get
            Return rdoData1_Acs.Text
        End Get

        Set(ByVal value As String)
            rdoData1_Acs.Text = value
        End Set
    End Property

    ' <summary>First item's value.</summary>
    Public Property Rdo1Value() As String
        Get
            Return myRdo1Value
        End Get

        Set(ByVal Value As String)
            myRdo1Value = Value
        End Set
    End Property

    ' <summary>Second item's text.</summary>
    Public Property Rdo2Text() As String
        Get
            Return rdoData2_Acs.Text
        End Get

        Set(ByVal value As String)
            rdoData2_Acs.Text = value
        End Set
    End Property

    ' <summary>Second item's value.</summary>
    Public Property Rdo2Value() As String
        Get
            Return myRdo2Value
        End Get

        Set(ByVal Value As String)
            myRdo2Value = Value
        End Set
    End Property

    ' <summary>Help text.</summary>
    Public Property HelpText() As String
        Get
            Return lblDetail.Text
        End Get

        Set(ByVal Value As String)
            lblDetail.Text = Value
        End Set
    End Property

    ' <summary>Initialize the control.</summary>
    ' <param name="objParameterInfo"></param>
    ' <param name="_Rdo1Value">First item's value.</param>
    ' <param name="_Rdo2Value">Second item's value.</param>
    Public Sub InitControl(ByVal objParameterInfo As CParameterInfo, ByVal _Rdo1Value As String, ByVal _Rdo2Value As String, ByVal objToolTip As ToolTip)

        ' Must run before GetText, which reads myParameterInfo.
        myParameterInfo = objParameterInfo
        myRdo1Value = _Rdo1Value
        myRdo2Value = _Rdo2Value

        ' tooltip
        UserComponent.CRadioButton.InitControl(rdoData1_Acs, objToolTip)
        UserComponent.CRadioButton.InitControl(rdoData2_Acs, objToolTip)

    End Sub

    ' <summary>Set the data.</summary>
    ' <param name="_SelectedValue">The selected value.</param>
    Public Sub SetData(ByVal _SelectedValue As String)

        Select Case _SelectedValue
            ' Cases are tried in order, so if Rdo1Value equals Rdo2Value the first button wins.
            ' Both values must be set before this call.
            Case Rdo1Value
                Me.rdoData1_Acs.Checked = True
                Me.rdoData2_Acs.Checked = False
            Case Rdo2Value
                Me.rdoData1_Acs.Checked = False
                Me.rdoData2_Acs.Checked = True
            Case Else
                ' A value matching neither item clears both buttons; GetData and GetValue then
                ' return "", so that value is not carried back.
                Me.rdoData1_Acs.Checked = False
                Me.rdoData2_Acs.Checked = False
        End Select
        '
        myOriginalValue = _SelectedValue

    End Sub

    ' <summary>Get the data from the control.</summary>
    ' <param name="_SelectedValue">The setting value.</param>
    Public Sub GetData(ByRef _SelectedValue As String)

        If Me.rdoData1_Acs.Checked Then
            _SelectedValue = Rdo1Value
        ElseIf Me.rdoData2_Acs.Checked Then
            _SelectedValue = Rdo2Value
        Else
            ' Gives the same result as GetValue: "" when nothing is checked.
            _SelectedValue = ""
        End If

    End Sub

    ' <summary>Get the value from the control.</summary>
    ' <returns></returns>
    Public Function GetValue() As String

        If Me.rdoData1_Acs.Checked Then
            Return Rdo1Value
        ElseIf Me.rdoData2_Acs.Checked Then
            Return Rdo2Value
        Else
            Return ""
        End If

    End Function

    ' <summary>Get the text from the control.</summary>
    ' <returns></returns>
    Public Function GetText() As String

        If Me.rdoData1_Acs.Checked Then
            ' The text comes from option index 0 or 1 by button position, not from Rdo1Value or
            ' Rdo2Value.
            Return myParameterInfo.GetAttachmentOption(0)
        ElseIf Me.rdoData2_Acs.Checked Then
            Return myParameterInfo.GetAttachmentOption(1)
        Else
            Return ""
        End If

    End Function

    ' <summary>Value changed.</summary>
    ' <param name="sender"></param>
    ' <param name="e"></param>
    Private Sub rdoData1_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoData1_Acs.CheckedChanged

        ' Switching buttons runs both handlers, so DataChanged arrives twice per change; SetData
        ' also raises it while loading.
        RaiseEvent DataChanged(Me, e)

    End Sub

    ' <summary>Value changed.</summary>
    ' <param name="sender"></param>
    ' <param name="e"></param>
    Private Sub rdoData2_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoData2_Acs.CheckedChanged

        RaiseEvent DataChanged(Me, e)

    End Sub

    ' <summary>The setting value of the application.</summary>
    Private myOriginalValue As String

    ' <summary>The setting information of the application.</summary>
    Private myParameterInfo As CParameterInfo

    ' <summary>The value of the first item.</summary>
    Private myRdo1Value As String

    ' <summary>The value of the second item.</summary>
    Private myRdo2Value As String

End Class
End Namespace
