Option Explicit On 
Option Strict On

Imports DRADEVIO.bt.psa.v4.Plugin

Namespace GUI.Setting.Address.UserControl
''' <summary>
''' Maps two radio buttons to stored strings for one of two setting kinds, chosen by the SetData_
''' method called last.
''' </summary>
Public Class UCtlDetailRdoSelect_2item

    Public Delegate Sub DataChangedEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event DataChanged As DataChangedEventHandler

    ' <summary>Set the PageFormat.</summary>
    ' <param name="_Value">The value.</param>
    Public Sub SetData_PageFormat(ByVal _Value As String)

        ' The kind must be set before SettingValue, because the setter picks its strings from it.
        myDataType = DataType.PageFormat
        '
        myOriginalValue = _Value
        ' Setting Checked raises CheckedChanged, so loading a value can raise DataChanged.
        SettingValue = _Value

    End Sub

    ' <summary>Set the SpecialOrigin.</summary>
    ' <param name="_Value">The value.</param>
    Public Sub SetData_SpecialOrigin(ByVal _Value As String)

        myDataType = DataType.SpecialOrigin
        '
        myOriginalValue = _Value
        SettingValue = _Value

    End Sub

    ' <summary>Get the data from the control.</summary>
    ' <param name="_Value">The setting value.</param>
    Public Sub GetData(ByRef _Value As String)

        ' When neither button is checked this hands back the value as it was loaded.
        _Value = SettingValue

    End Sub

    ' <summary>Get the text from the control.</summary>
    ' <returns></returns>
    Public Function GetText() As String

        Dim Text As String

        Select Case myDataType
            Case DataType.PageFormat
                ' Needs InitControl first; with no parameter info this call throws
                ' NullReferenceException.
                Text = myParameterInfo.GetPageFormatSettingName( SettingValue )
            Case DataType.SpecialOrigin
                Text = myParameterInfo.GetSpecialOriginName( SettingValue )
            Case Else
                Text = ""
        End Select

        Return Text

    End Function

    ' <summary>Create the value list.</summary>
    ' <returns>The value list.</returns>
    Public Function CreateValueList(ByVal _Value As String) As String

        ' Passes the value through unchanged.
        Return _Value

    End Function

    ' <summary>Get the value from the control.</summary>
    ' <returns>The setting value.</returns>
    Public Function GetValue() As String

        Return CreateValueList( SettingValue )

    End Function

    ' <summary>Initialize the control.</summary>
    ' <param name="objParameterInfo"></param>
    Public Sub InitControl(ByVal objParameterInfo As CParameterInfo)

        myParameterInfo = objParameterInfo

    End Sub

    ' <summary>The setting value of the application.</summary>
    ' <remarks>"PerPage" or "AllPage"</remarks>
    ' <remarks>"None" or "MixedOrigin"</remarks>
    Private Property SettingValue() As String

        Get
            ' myDataType defaults to PageFormat, so before any SetData_ call the PageFormat
            ' strings apply.
            Select Case myDataType
                Case DataType.PageFormat
                    If rdoData1_Acs.Checked  Then
                        Return "PerPage"
                    ElseIf rdoData2_Acs.Checked Then
                        Return "AllPage"
                    Else
                        ' Neither button is checked when the loaded value matched neither string,
                        ' so it is handed back as loaded: "Custom" in gives "Custom" out until the
                        ' user picks one.
                        Return myOriginalValue
                    End If

                Case DataType.SpecialOrigin
                    If rdoData1_Acs.Checked  Then
                        Return "None"
                    ElseIf rdoData2_Acs.Checked Then
                        Return "MixedOrigin"
                    Else
                        Return myOriginalValue
                    End If

                Case Else
                    ' Only reached for a value outside the enum.
                    Return ""
            End Select
        End Get
        Set(ByVal value As String)
            Select Case myDataType
                Case DataType.PageFormat
                    Select Case value
                        Case "PerPage"
                            ' Both buttons share one container, so checking one unchecks the
                            ' other.
                            rdoData1_Acs.Checked = True
                        Case "AllPage"
                            rdoData2_Acs.Checked = True
                        Case Else
                            ' An unknown value clears both buttons, so the getter falls back to
                            ' myOriginalValue.
                            rdoData1_Acs.Checked = False
                            rdoData2_Acs.Checked = False
                    End Select

                Case DataType.SpecialOrigin
                    Select Case value
                        Case "None"
                            rdoData1_Acs.Checked = True
                        Case "MixedOrigin"
                            rdoData2_Acs.Checked = True
                        Case Else
                            rdoData1_Acs.Checked = False
                            rdoData2_Acs.Checked = False
                    End Select

            End Select
        End Set
    End Property

    ' <summary>Value changed.</summary>
    ' <param name="sender"></param>
    ' <param name="e"></param>
    Private Sub rdoData1_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoData1_Acs.CheckedChanged

        ' Switching between the buttons runs this handler and the other one, so DataChanged
        ' arrives twice per change.
        RaiseEvent DataChanged(Me, e)

    End Sub

    ' <summary>Value changed.</summary>
    ' <param name="sender"></param>
    ' <param name="e"></param>
    Private Sub rdoData2_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoData2_Acs.CheckedChanged

        RaiseEvent DataChanged(Me, e)

    End Sub

    ' <summary>The data type of the control.</summary>
    Private Enum DataType
        PageFormat              ' PageFormat
        SpecialOrigin           ' SpecialOrigin
    End Enum

    ' <summary>The setting value of the application.</summary>
    Private myOriginalValue As String

    ' <summary>The setting information of the application.</summary>
    Private myParameterInfo As CParameterInfo

    ' <summary>The data type of the control.</summary>
    Private myDataType As DataType

End Class
End Namespace
