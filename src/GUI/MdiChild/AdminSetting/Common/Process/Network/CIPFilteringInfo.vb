' Offers the same Shared entry points as CFtpSetting for an MfpIPFilteringInfo form, but maps no
' setting kind to any of its controls. Every Select Case is empty, so for any
' CConst.TypeAdminSetting value the getters return "" or Nothing and the subs change nothing. The
' control-facing methods still run the cast in GetControlType, so passing a control of another
' type raises an error even though nothing is read from it.
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network

Namespace GUI.MdiChild.AdminSetting.Common.Process.Network
    ''' <summary>
    ''' class For IPFiltering
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CIPFilteringInfo

#Region "Private Methods"
        ''' <summary>
        ''' GetControlType
        ''' </summary>
        ''' <param name="objControl"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Shared Function GetControlType(ByVal objControl As Control) As MfpIPFilteringInfo
            ' Checked cast via CType; it is the only work that five of the methods here actually
            ' do, so they still require the caller to pass an MfpIPFilteringInfo.
            Return CType(objControl, MfpIPFilteringInfo)
        End Function
#End Region

#Region "Public Methods"
        ''' <summary>
        ''' GetDisplayData
        ''' </summary>
        ''' <param name="objControl"></param>
        ''' <param name="enmType"></param>
        ''' <returns>string</returns>
        ''' <remarks></remarks>
        Public Shared Function GetDisplayData(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String
            ' No case matches any kind, so after the cast this returns the empty string every
            ' time.
            Dim strValue As String = ""

            With GetControlType(objControl)
                Select Case enmType
                End Select
            End With
            Return strValue
        End Function

        ''' <summary>
        ''' GetDisplayValue
        ''' </summary>
        ''' <param name="objControl"></param>
        ''' <param name="enmType"></param>
        ''' <returns>string</returns>
        ''' <remarks></remarks>
        Public Shared Function GetDisplayValue(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String
            ' The GetText counterpart of GetDisplayData, and likewise returns "" for every kind
            ' once the cast succeeds.
            Dim strValue As String = ""

            With GetControlType(objControl)
                Select Case enmType
                End Select
            End With
            Return strValue
        End Function

        ''' <summary>
        ''' GetControl
        ''' </summary>
        ''' <param name="objControl"></param>
        ''' <param name="enmType"></param>
        ''' <returns>Control</returns>
        ''' <remarks></remarks>
        Public Shared Function GetControl(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As Control
            With GetControlType(objControl)
                Select Case enmType
                End Select
            End With
            ' Always Nothing, unlike CFtpSetting where six kinds return a child control, so a
            ' caller must check for Nothing before using the result.
            Return Nothing
        End Function

        ''' <summary>
        ''' GetDefaultData
        ''' </summary>
        ''' <param name="objOriginalDeviceAdminSetting"></param>
        ''' <param name="enmType"></param>
        ''' <param name="objControl"></param>
        ''' <returns>string</returns>
        ''' <remarks></remarks>
        Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As CDeviceAdminSetting, ByVal enmType As CConst.TypeAdminSetting, ByVal objControl As Control) As String
            ' Reads nothing from the settings object and never looks at objControl, returning ""
            ' for every kind.
            Dim strValue As String = ""
            With objOriginalDeviceAdminSetting
                Select Case enmType
                End Select
            End With
            Return strValue
        End Function

        ''' <summary>
        ''' VisibleTargetPanel
        ''' </summary>
        ''' <param name="objControl"></param>
        ''' <param name="enmType"></param>
        ''' <remarks></remarks>
        Public Shared Sub VisibleTargetPanel(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting)
            ' No kind makes any control visible; only the cast runs.
            With GetControlType(objControl)
                Select Case enmType
                End Select
            End With
        End Sub

        ''' <summary>
        ''' GUIToObject
        ''' </summary>
        ''' <param name="objControl"></param>
        ''' <param name="objDeviceAdminSetting"></param>
        ''' <remarks></remarks>
        Public Shared Sub GUIToObject(ByVal objControl As Control, ByRef objDeviceAdminSetting As CDeviceAdminSetting)
        End Sub

        ''' <summary>
        ''' InitControl
        ''' </summary>
        ''' <param name="objControl"></param>
        ''' <param name="objParameterInfo"></param>
        ''' <remarks></remarks>
        Public Shared Sub InitControl(ByVal objControl As Control, ByVal objParameterInfo As CParameterInfo)
            ' Performs only the cast, and no child control is configured with a define item,
            ' tooltip or parameter info here.
            With GetControlType(objControl)
            End With
        End Sub

        ''' <summary>
        ''' Get DefineItem
        ''' </summary>
        ''' <param name="enmType"></param>
        ''' <returns>CDefineItem</returns>
        ''' <remarks></remarks>
        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As Define.Objects.Defines.Parameter.CDefineItem
            ' Returns Nothing for every kind. The return type is written with a partial namespace
            ' because this file does not import Define.Objects.Defines.Parameter.
            Select Case enmType
            End Select
            Return Nothing
        End Function
#End Region

    End Class
End Namespace
