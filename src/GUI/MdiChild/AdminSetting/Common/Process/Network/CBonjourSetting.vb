' Maps each Bonjour admin-setting type (enable and Bonjour name) to the matching child control of
' an MfpBonjourSetting container, so generic admin-setting code can read, find, show, set up and
' save these controls by enum value. Every public member except GetDefaultData casts the passed
' Control to MfpBonjourSetting first, so callers must pass that container. Grid values come from
' GetValue and confirm-screen text comes from GetText. Defaults are read from the original
' CDeviceAdminSetting's NetworkSetting.Bonjour object. InitControl gives the name text box its
' define item from GetDefineItem and gives both controls the shared tooltip.
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects

Namespace GUI.MdiChild.AdminSetting.Common.Process.Network

    Public Class CBonjourSetting

        ''' <summary>
        ''' Direct CType cast, so passing a different control type raises InvalidCastException.
        ''' </summary>
        Private Shared Function GetControlType(ByVal objControl As Control) As MfpBonjourSetting

            Return CType(objControl, MfpBonjourSetting)

        End Function

        ''' <summary>
        ''' Get Display Data (Using at Grid)
        ''' </summary>
        Public Shared Function GetDisplayData(ByVal objControl As Control,
                                              ByVal enmType As CConst.TypeAdminSetting) As String
            'Declare variable
            Dim strValue As String = ""
            ' An enmType other than the two Bonjour types matches no case, so the result stays an
            ' empty string.
            Dim objContainer As MfpBonjourSetting = CBonjourSetting.GetControlType(objControl)

            'Get display data
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlBonjourEnable
                    strValue = objContainer.ctlBonjourEnable.GetValue
                Case CConst.TypeAdminSetting.ctlBonjourName
                    strValue = objContainer.ctlBonjourName.GetValue
            End Select

            'Return value
            objContainer = Nothing

            Return strValue

        End Function

        ''' <summary>
        ''' Get Display Value (Using at Confirm)
        ''' </summary>
        Public Shared Function GetDisplayValue(ByVal objControl As Control,
                                               ByVal enmType As CConst.TypeAdminSetting) As String
            'Declare variable
            Dim strValue As String = ""
            ' Uses GetText rather than GetValue, giving the text shown on the confirm screen
            ' rather than the grid value.
            Dim objContainer As MfpBonjourSetting = CBonjourSetting.GetControlType(objControl)

            'Get display data
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlBonjourEnable
                    strValue = objContainer.ctlBonjourEnable.GetText
                Case CConst.TypeAdminSetting.ctlBonjourName
                    strValue = objContainer.ctlBonjourName.GetText
            End Select

            'Return value
            objContainer = Nothing
            Return strValue

        End Function

        ''' <summary>
        ''' Get Control By Type
        ''' </summary>
        Public Shared Function GetControl(ByVal objControl As Control,
                                           ByVal enmType As CConst.TypeAdminSetting) As Control
            'Declare variable
            Dim objContainer As MfpBonjourSetting = CBonjourSetting.GetControlType(objControl)

            ' Matching cases return at once, so the lines after End Select run only for a type
            ' this class does not handle.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlBonjourEnable
                    Return objContainer.ctlBonjourEnable
                Case CConst.TypeAdminSetting.ctlBonjourName
                    Return objContainer.ctlBonjourName
            End Select

            objContainer = Nothing

            ' Callers get Nothing for any non-Bonjour type.
            Return Nothing

        End Function

        ''' <summary>
        ''' Get Default Data
        ''' </summary>
        Public Shared Function GetDefaultData(
        ByVal objOriginalDeviceAdminSetting As CDeviceAdminSetting,
        ByVal enmType As CConst.TypeAdminSetting, ByVal objControl As System.Windows.Forms.Control) As String
            'Declare variable
            Dim strData As String = ""
            ' The control argument is not read; the default comes only from the device admin
            ' setting passed in.
            Dim objContainer As CBonjour = Nothing

            ' Reads the Bonjour section of the original setting, so edits on screen do not affect
            ' this result.
            objContainer = objOriginalDeviceAdminSetting.NetworkSetting.Bonjour
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlBonjourEnable
                    ' The enabled flag is turned into text with ToString, while the name is
                    ' returned as stored.
                    strData = objContainer.IsEnable.ToString
                Case CConst.TypeAdminSetting.ctlBonjourName
                    strData = objContainer.BonjourName
            End Select

            objContainer = Nothing
            Return strData

        End Function

        ''' <summary>
        ''' Visible Control
        ''' </summary>
        Public Shared Sub VisibleTargetPanel(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting)

            ' Only the control matching enmType is made visible; the other one is not hidden.
            Dim objContainer As MfpBonjourSetting = CBonjourSetting.GetControlType(objControl)

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlBonjourEnable
                    objContainer.ctlBonjourEnable.Visible = True
                Case CConst.TypeAdminSetting.ctlBonjourName
                    objContainer.ctlBonjourName.Visible = True
            End Select

            objContainer = Nothing
        End Sub

        ''' <summary>
        ''' Get Data From Control To Object
        ''' </summary>
        Public Shared Sub GUIToObject(ByVal objControl As Control,
                                      ByRef objDeviceAdminSetting As CDeviceAdminSetting)
            'Declare variable
            Dim objContainer As MfpBonjourSetting = CBonjourSetting.GetControlType(objControl)

            'Transfer data
            objContainer.GUIToObject(objDeviceAdminSetting)

        End Sub

        ''' <summary>
        ''' Init Control 
        ''' </summary>
        Public Shared Sub InitControl(ByVal objControl As Control, ByVal objParameterInfo As CParameterInfo)

            'Declare variable
            Dim objContainer As MfpBonjourSetting = CBonjourSetting.GetControlType(objControl)

            'Init screen control
            With objContainer
                ' The enable control takes the on and off captions from the parameter info rather
                ' than a define item.
                .ctlBonjourEnable.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage,
                                                .ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
                ' The Bonjour name is set up as an editable text box that shows its value on the
                ' spread, using the define item from GetDefineItem.
                .ctlBonjourName.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlBonjourName),
                                                     PsaInputText.ControlType.TextBox,
                                                     .ToolTip1,
                                                     objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)

            End With
            objContainer = Nothing

        End Sub

        ''' <summary>
        ''' Get Define Item
        ''' </summary>
        Private Shared Function GetDefineItem(enmType As CConst.TypeAdminSetting) As Defines.Parameter.CDefineItem
            ' Looks up the Bonjour definitions held by Define.Validater and returns the item
            ' matching enmType.
            Dim objContainer As DeviceInfoDetail.CBonjour = Define.Validater.DefDeviceInfoDetail_Bonjour
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlBonjourEnable
                    Return objContainer.Enable
                Case CConst.TypeAdminSetting.ctlBonjourName
                    Return objContainer.BonjourName
            End Select
            objContainer = Nothing
            ' Reached only when enmType is not a Bonjour type, so the result can be Nothing.
            Return Nothing
        End Function
    End Class

End Namespace
