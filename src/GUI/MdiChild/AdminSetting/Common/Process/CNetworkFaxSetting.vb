' Adapts the network fax panel (MfpNetworkFaxSetting) to the same Shared admin-setting interface,
' with ctlNetworkFax as the only setting type handled. The read methods cast the Control and
' return the ctlNetworkFax child's value, its text, or the child itself; any other type gives ""
' or Nothing. GetDefaultData reads TypeInfo from the original network fax settings, and
' GUIToObject hands the work to the panel. InitControl and GetDefineItem do nothing, so this class
' gives the child no definition item or setup.
Namespace GUI.MdiChild.AdminSetting.Common.Process
    Public Class CNetworkFaxSetting

#Region "Constructor"

        Public Sub New()
        End Sub

#End Region ' Constructor

#Region "Private Methods"

        ''' <summary>
        ''' The cast raises InvalidCastException for any Control that is not an
        ''' MfpNetworkFaxSetting. InitControl never calls it, so only the other methods check the
        ''' type.
        ''' </summary>
        Private Shared Function GetControlType(ByVal objControl As Control) As MfpNetworkFaxSetting
            Return CType(objControl, MfpNetworkFaxSetting)
        End Function

#End Region ' Private Methods

#Region "Public Methods"

        ''' <summary>
        ''' ctlNetworkFax is returned straight from inside the Select. Every other type leaves the
        ''' Select through Exit Select and reaches the final Return Nothing.
        ''' </summary>
        Public Shared Function GetControl(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As Control
            Dim ctrl As MfpNetworkFaxSetting = GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlNetworkFax
                    Return ctrl.ctlNetworkFax
                Case Else
                    Exit Select
            End Select
            ctrl = Nothing
            Return Nothing
        End Function

        Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As DataObjectV511s.Device.CDeviceAdminSetting, ByVal enmType As CConst.TypeAdminSetting, ByVal objControl As Control) As String
            Dim strReturn As String = ""
            ' The With chain is evaluated for every enmType. There is no Case Else, so any type
            ' other than ctlNetworkFax returns "".
            With objOriginalDeviceAdminSetting.PermanentSetting.NetworkFaxPermanentInf
                Select Case enmType
                    Case CConst.TypeAdminSetting.ctlNetworkFax
                        strReturn = .NetworkFaxSetting.TypeInfo
                End Select
            End With
            Return strReturn
        End Function

        ''' <summary>
        ''' Always returns Nothing whatever the type, and nothing in this class calls it.
        ''' </summary>
        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As Define.Objects.Defines.Parameter.CDefineItem
            Return Nothing
        End Function

        Public Shared Function GetDisplayData(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String
            Dim strReturn As String = ""
            Dim ctrl As MfpNetworkFaxSetting = GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlNetworkFax
                    strReturn = ctrl.ctlNetworkFax.GetValue()
                Case Else
                    Exit Select
            End Select
            ctrl = Nothing
            Return strReturn
        End Function

        Public Shared Function GetDisplayValue(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String
            Dim strReturn As String = ""
            Dim ctrl As MfpNetworkFaxSetting = GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlNetworkFax
                    strReturn = ctrl.ctlNetworkFax.GetText()
                Case Else
                    Exit Select
            End Select
            ctrl = Nothing
            Return strReturn
        End Function

        Public Shared Sub GUIToObject(ByVal objControl As Control, ByRef objDeviceAdminSetting As DataObjectV511s.Device.CDeviceAdminSetting)
            GetControlType(objControl).GUIToObject(objDeviceAdminSetting)
        End Sub

        ''' <summary>
        ''' Does nothing and does not even cast objControl, so a wrong control type passes through
        ''' here unnoticed.
        ''' </summary>
        Public Shared Sub InitControl(ByVal objControl As Control, ByVal objParameterInfo As CParameterInfo)

        End Sub

        Public Shared Sub VisibleTargetPanel(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting)
            Dim ctrl As MfpNetworkFaxSetting = GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlNetworkFax
                    ctrl.ctlNetworkFax.Visible = True
                Case Else
                    Exit Select
            End Select
            ctrl = Nothing
        End Sub

#End Region ' Public Methods

    End Class
End Namespace
