' Maps each AppleTalk admin-setting type (enable, printer name, zone) to the matching child
' control of an MfpAppleTalkSetting container, so generic admin-setting code can read, find, show,
' set up and save these controls by enum value. Every public member except GetDefaultData first
' casts the passed Control to MfpAppleTalkSetting, so callers must pass that container. Grid
' display reads each control through GetValue, and the confirm screen reads it through GetText.
' Default data is read from the original CDeviceAdminSetting's NetworkSetting.AppleTalk object
' rather than from the screen. InitControl gives the two text boxes their define items from
' GetDefineItem and gives all three controls the container's shared tooltip.
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects

Namespace GUI.MdiChild.AdminSetting.Common.Process.Network

    Public Class CAppleTalkSetting

        ''' <summary>
        ''' Direct CType cast, so a control of any other type raises InvalidCastException here
        ''' instead of returning Nothing.
        ''' </summary>
        Private Shared Function GetControlType(ByVal objControl As Control) As MfpAppleTalkSetting

            Return CType(objControl, MfpAppleTalkSetting)

        End Function

        ''' <summary>
        ''' Get Display Data (Using at Grid)
        ''' </summary>
        Public Shared Function GetDisplayData(ByVal objControl As Control,
                                              ByVal enmType As CConst.TypeAdminSetting) As String
            'Declare variable
            Dim strValue As String = ""
            ' If enmType is not one of the three AppleTalk types, no case matches and the method
            ' returns the empty string it started with.
            Dim objContainer As MfpAppleTalkSetting = CAppleTalkSetting.GetControlType(objControl)

            'Get display data
            Select Case enmType
                ' GetValue gives the control's stored value for the grid, while GetDisplayValue
                ' below uses GetText for the confirm screen.
                Case CConst.TypeAdminSetting.ctlAppleTalkEnable
                    strValue = objContainer.ctlAppleTalkEnable.GetValue
                Case CConst.TypeAdminSetting.ctlAppleTalkPrinterName
                    strValue = objContainer.ctlAppleTalkPrinterName.GetValue
                Case CConst.TypeAdminSetting.ctlAppleTalkZone
                    strValue = objContainer.ctlAppleTalkZone.GetValue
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
            ' Same three cases as GetDisplayData, so an unrelated enmType likewise gives an empty
            ' string.
            Dim objContainer As MfpAppleTalkSetting = CAppleTalkSetting.GetControlType(objControl)

            'Get display data
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlAppleTalkEnable
                    strValue = objContainer.ctlAppleTalkEnable.GetText
                Case CConst.TypeAdminSetting.ctlAppleTalkPrinterName
                    strValue = objContainer.ctlAppleTalkPrinterName.GetText
                Case CConst.TypeAdminSetting.ctlAppleTalkZone
                    strValue = objContainer.ctlAppleTalkZone.GetText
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
            Dim objContainer As MfpAppleTalkSetting = CAppleTalkSetting.GetControlType(objControl)

            ' Each matching case returns straight away, so the cleanup and the Nothing result
            ' below are reached only for a type this class does not handle.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlAppleTalkEnable
                    Return objContainer.ctlAppleTalkEnable
                Case CConst.TypeAdminSetting.ctlAppleTalkPrinterName
                    Return objContainer.ctlAppleTalkPrinterName
                Case CConst.TypeAdminSetting.ctlAppleTalkZone
                    Return objContainer.ctlAppleTalkZone
            End Select

            objContainer = Nothing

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
            Dim objContainer As CAppleTalk = Nothing

            ' Reads the AppleTalk section of the original setting, so the result is the device's
            ' value before any edit on screen.
            objContainer = objOriginalDeviceAdminSetting.NetworkSetting.AppleTalk
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlAppleTalkEnable
                    ' The enabled flag is returned as text through ToString, unlike the other two
                    ' cases, which return their string fields directly.
                    strData = objContainer.IsEnable.ToString
                Case CConst.TypeAdminSetting.ctlAppleTalkPrinterName
                    strData = objContainer.PrinterName
                Case CConst.TypeAdminSetting.ctlAppleTalkZone
                    ' For the zone, only its Desired member is used as the default.
                    strData = objContainer.Zone.Desired
            End Select

            objContainer = Nothing
            Return strData

        End Function

        ''' <summary>
        ''' Visible Control
        ''' </summary>
        Public Shared Sub VisibleTargetPanel(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting)

            ' Only the control matching enmType is made visible; the other controls keep their
            ' current Visible state.
            Dim objContainer As MfpAppleTalkSetting = CAppleTalkSetting.GetControlType(objControl)

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlAppleTalkEnable
                    objContainer.ctlAppleTalkEnable.Visible = True
                Case CConst.TypeAdminSetting.ctlAppleTalkPrinterName
                    objContainer.ctlAppleTalkPrinterName.Visible = True
                Case CConst.TypeAdminSetting.ctlAppleTalkZone
                    objContainer.ctlAppleTalkZone.Visible = True
            End Select

            objContainer = Nothing
        End Sub

        ''' <summary>
        ''' Get Data From Control To Object
        ''' </summary>
        Public Shared Sub GUIToObject(ByVal objControl As Control,
                                      ByRef objDeviceAdminSetting As CDeviceAdminSetting)
            'Declare variable
            Dim objContainer As MfpAppleTalkSetting = CAppleTalkSetting.GetControlType(objControl)

            'Transfer data
            objContainer.GUIToObject(objDeviceAdminSetting)

        End Sub

        ''' <summary>
        ''' Init Control 
        ''' </summary>
        Public Shared Sub InitControl(ByVal objControl As Control, ByVal objParameterInfo As CParameterInfo)

            'Declare variable
            Dim objContainer As MfpAppleTalkSetting = CAppleTalkSetting.GetControlType(objControl)

            'Init screen control
            With objContainer
                ' The enable control takes the on and off captions from the parameter info instead
                ' of a define item, which is why GetDefineItem is not called for it here.
                .ctlAppleTalkEnable.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage,
                                                .ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
                ' The printer name and the zone are both set up as editable text boxes that show
                ' their value on the spread, each using its define item from GetDefineItem.
                .ctlAppleTalkPrinterName.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlAppleTalkPrinterName),
                                                     PsaInputText.ControlType.TextBox,
                                                     .ToolTip1,
                                                     objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                .ctlAppleTalkZone.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlAppleTalkZone),
                                              PsaInputText.ControlType.TextBox, .ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
            End With
            objContainer = Nothing

        End Sub

        ''' <summary>
        ''' Get Define Item
        ''' </summary>
        Private Shared Function GetDefineItem(enmType As CConst.TypeAdminSetting) As Defines.Parameter.CDefineItem
            ' Looks up the AppleTalk definitions held by Define.Validater; each case returns the
            ' define item for one setting.
            Dim objContainer As DeviceInfoDetail.CAppleTalk = Define.Validater.DefDeviceInfoDetail_AppleTalk
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlAppleTalkEnable
                    Return objContainer.Enable
                Case CConst.TypeAdminSetting.ctlAppleTalkPrinterName
                    Return objContainer.PrinterName
                Case CConst.TypeAdminSetting.ctlAppleTalkZone
                    ' The zone's define item is its Desired entry, which matches the Zone.Desired
                    ' value that GetDefaultData reads.
                    Return objContainer.Zone.Desired
            End Select
            objContainer = Nothing
            ' Reached only when enmType is not an AppleTalk type, so callers can get Nothing back.
            Return Nothing
        End Function
    End Class

End Namespace
