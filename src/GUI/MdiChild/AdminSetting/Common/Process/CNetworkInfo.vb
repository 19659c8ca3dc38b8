' Provides the Shared admin-setting interface for a network information panel (MfpNetworkInfo)
' without handling any setting type, since every Select here has only a Case Else. GetDisplayData,
' GetDisplayValue and GetDefaultData return "", and GetControl and GetDefineItem return Nothing.
' VisibleTargetPanel, GUIToObject and InitControl change nothing on the panel or the settings
' object.
Namespace GUI.MdiChild.AdminSetting.Common.Process
    Public Class CNetworkInfo

#Region "Constructor"

        Public Sub New()
        End Sub

#End Region ' Constructor

#Region "Private Methods"

        ''' <summary>
        ''' The cast raises InvalidCastException for a Control that is not an MfpNetworkInfo.
        ''' Because most methods here still call it, a wrong panel type fails even though nothing is
        ''' read.
        ''' </summary>
        Private Shared Function GetControlType(ByVal objControl As Control) As MfpNetworkInfo
            Return CType(objControl, MfpNetworkInfo)
        End Function

#End Region ' Private Methods

#Region "Public Methods"

        ''' <summary>
        ''' Always returns "" after the cast, whatever enmType is. The same holds for
        ''' GetDisplayValue.
        ''' </summary>
        Public Shared Function GetDisplayData(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String
            Dim strReturn As String = ""
            Dim ctrl As MfpNetworkInfo = GetControlType(objControl)
            Select Case enmType
                Case Else
                    Exit Select
            End Select
            ctrl = Nothing
            Return strReturn
        End Function

        Public Shared Function GetDisplayValue(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String
            Dim strReturn As String = ""
            Dim ctrl As MfpNetworkInfo = GetControlType(objControl)
            Select Case enmType
                Case Else
                    Exit Select
            End Select
            ctrl = Nothing
            Return strReturn
        End Function

        ''' <summary>
        ''' The cast is the only effect, and the result is Nothing for every enmType.
        ''' </summary>
        Public Shared Function GetControl(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As Control
            Dim ctrl As MfpNetworkInfo = GetControlType(objControl)
            Select Case enmType
                Case Else
            End Select
            ctrl = Nothing
            Return Nothing
        End Function

        ''' <summary>
        ''' Does not cast objControl and returns "" for every type.
        ''' </summary>
        Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As DataObjectV511s.Device.CDeviceAdminSetting, ByVal enmType As CConst.TypeAdminSetting, ByVal objControl As Control) As String
            Dim strReturn As String = ""
            With objOriginalDeviceAdminSetting
                Select Case enmType
                    Case Else
                        Exit Select
                End Select
            End With
            Return strReturn
        End Function

        Public Shared Sub VisibleTargetPanel(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting)
            Dim ctrl As MfpNetworkInfo = GetControlType(objControl)
            Select Case enmType
                Case Else
                    Exit Select
            End Select
            ctrl = Nothing
        End Sub

        ''' <summary>
        ''' Leaves objDeviceAdminSetting unchanged, including its reference, despite the ByRef
        ''' parameter.
        ''' </summary>
        Public Shared Sub GUIToObject(ByVal objControl As Control, ByRef objDeviceAdminSetting As DataObjectV511s.Device.CDeviceAdminSetting)
        End Sub

        ''' <summary>
        ''' The cast result is discarded, so this only checks that objControl is an MfpNetworkInfo.
        ''' </summary>
        Public Shared Sub InitControl(ByVal objControl As Control, ByVal objParameterInfo As CParameterInfo)
            Dim ctrl As MfpNetworkInfo = GetControlType(objControl)
            ctrl = Nothing
        End Sub

        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As Define.Objects.Defines.Parameter.CDefineItem
            Select Case enmType
                Case Else
                    Return Nothing
            End Select
        End Function

#End Region ' Public Methods

    End Class
End Namespace
