Imports DRADEVIO.bt.psa.v4.DataObjectV511s

Namespace GUI.MdiChild.AdminSetting.Common.Process.PowerManage
Public Class CRunSetting
    ''' <summary>
    ''' Casts the generic control to the run-setting panel with DirectCast, so a control of any
    ''' other type raises InvalidCastException, while Nothing passes through as Nothing; every
    ''' member except GetDefaultData and GetDefineItem goes through this cast first.
    ''' </summary>
    Private Shared Function GetControlType(objControl As System.Windows.Forms.Control) As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.PowerManage.MfpRunSetting

        Return DirectCast(objControl, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.PowerManage.MfpRunSetting)

    End Function

    ''' <summary>
    ''' Every setting type falls to the bodiless Case Else, so the initial value of strData is what
    ''' comes back; the cast still runs first, so a wrong control type throws before anything is
    ''' returned.
    ''' </summary>
    Shared Function GetDisplayData(objControl As System.Windows.Forms.Control, enmType As CConst.TypeAdminSetting) As String
        Dim strData As String = ""

        Dim ctl As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.PowerManage.MfpRunSetting = CRunSetting.GetControlType(objControl)
        Select Case enmType
            Case Else

        End Select

        Return strData
    End Function

    ''' <summary>
    ''' Same shape as GetDisplayData: for any enmType the result is the initial value of strData,
    ''' returned only after the control type check passes.
    ''' </summary>
    Shared Function GetDisplayValue(objControl As System.Windows.Forms.Control, enmType As CConst.TypeAdminSetting) As String
        Dim strData As String = ""

        Dim ctl As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.PowerManage.MfpRunSetting = CRunSetting.GetControlType(objControl)
        Select Case enmType
            Case Else

        End Select

        Return strData
    End Function

    ''' <summary>
    ''' Returns Nothing for every setting type, so callers get no sub-control from this panel; the
    ''' cast still checks objControl.
    ''' </summary>
    Shared Function GetControl(objControl As System.Windows.Forms.Control, enmType As CConst.TypeAdminSetting) As System.Windows.Forms.Control
        Dim ctl As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.PowerManage.MfpRunSetting = CRunSetting.GetControlType(objControl)
        Select Case enmType
            Case Else

        End Select

        Return Nothing

    End Function

    ''' <summary>
    ''' Reads neither the original device setting nor the control, and performs no cast, so a wrong
    ''' control type does not throw here; no case matches, so the initial value of strData is
    ''' returned.
    ''' </summary>
    Shared Function GetDefaultData(objOriginalDeviceAdminSetting As Device.CDeviceAdminSetting, enmType As CConst.TypeAdminSetting, objControl As System.Windows.Forms.Control) As String
        Dim strData As String = ""

        Select Case enmType
            Case Else

        End Select


        Return strData
    End Function

    ''' <summary>
    ''' No case changes visibility, so the only effect is the cast check on objControl.
    ''' </summary>
    Shared Sub VisibleTargetPanel(objControl As System.Windows.Forms.Control, enmType As CConst.TypeAdminSetting)

        Dim ctl As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.PowerManage.MfpRunSetting = CRunSetting.GetControlType(objControl)
        Select Case enmType


            Case Else

        End Select

    End Sub

    ''' <summary>
    ''' ÉRÉìÉgÉçÅ[Éãä«äSÇ©ÇÁÉIÉuÉWÉFÉNÉgÇ÷
    ''' </summary>
    Shared Sub GUIToObject(objControl As System.Windows.Forms.Control, ByRef objDeviceAdminSetting As Device.CDeviceAdminSetting)
        ' Copying values from the panel into the setting object is left entirely to the panel's
        ' own GUIToObject, which receives objDeviceAdminSetting directly; a Nothing control ends
        ' in a NullReferenceException on this call.
        CRunSetting.GetControlType(objControl).GUIToObject(objDeviceAdminSetting)
    End Sub

    ''' <summary>
    ''' Only checks that objControl is the run-setting panel; objParameterInfo is not read.
    ''' </summary>
    Shared Sub InitControl(objControl As System.Windows.Forms.Control, objParameterInfo As CParameterInfo)

        Dim ctl As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.PowerManage.MfpRunSetting = CRunSetting.GetControlType(objControl)
    End Sub

    ''' <summary>
    ''' Has only Case Else, so it returns Nothing for any enmType.
    ''' </summary>
    Private Shared Function GetDefineItem(enmType As CConst.TypeAdminSetting) As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem

        Select Case enmType
            Case Else

        End Select

        Return Nothing
    End Function

End Class
End Namespace
