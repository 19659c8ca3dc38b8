' Lets the shared admin-setting code work field by field with the administrator panel
' (MfpAdminSetting) while handling it as a plain Control. Each public shared method casts the
' control to the panel and then picks one of six input fields by a CConst.TypeAdminSetting value:
' device name, serial number, location, administrator name, phone and e-mail. InitControl binds
' each field to its definition item, input type and read-only flag. After that, the panel can be
' read as raw values or as shown text, compared against stored defaults from GetDefaultData, shown
' field by field, and written back into a CDeviceAdminSetting through GUIToObject. Types outside
' the six fields give an empty string, Nothing or no change, not an error.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Validater
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter
Namespace GUI.MdiChild.AdminSetting.Common.Process
    ''' <summary>
    ''' 動作Class
    ''' </summary>
    Public Class CAdminSetting

#Region "Private Method"

        ''' <summary>
        ''' コントロール取得
        ''' </summary>
        ''' <param name="objControl">対象パネル</param>
        ''' <returns>管理者設定画面</returns>
        Private Shared Function GetControlType(ByVal objControl As Control) As MfpAdminSetting
            ' DirectCast performs no conversion, so passing any control that is not an
            ' MfpAdminSetting throws InvalidCastException; every public method here expects the
            ' administrator panel itself.
            Return DirectCast(objControl, MfpAdminSetting)
        End Function

#End Region

#Region "Public Method"

        '	<summary>
        '	画面表示値取得
        '	</summary>
        '	<param name="objControl">判定する画面</param>
        '	<param name="enmType">判定する項目</param>
        '	<returns>画面表示値</returns>
        Public Shared Function GetDisplayData(ByVal objControl As Control, _
                                              ByVal enmType As CConst.TypeAdminSetting) As String

            ' Stays empty when enmType is not one of the six administrator fields, so callers can
            ' pass any setting type without checking it first.
            Dim strReturn As String = ""
            Dim objMfpAdminSetting As MfpAdminSetting = CAdminSetting.GetControlType(objControl)

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlDeviceName
                    ' Reads GetValue, while GetDisplayValue reads GetText from the same control;
                    ' the two methods differ only in that call.
                    strReturn = objMfpAdminSetting.ctlDeviceName.GetValue

                Case CConst.TypeAdminSetting.ctlSerialNumber
                    strReturn = objMfpAdminSetting.ctlSerialNumber.GetValue

                Case CConst.TypeAdminSetting.ctlLocation
                    strReturn = objMfpAdminSetting.ctlLocation.GetValue

                Case CConst.TypeAdminSetting.ctlAdminName
                    strReturn = objMfpAdminSetting.ctlAdminName.GetValue

                Case CConst.TypeAdminSetting.ctlAdminPhone
                    strReturn = objMfpAdminSetting.ctlAdminPhone.GetValue

                Case CConst.TypeAdminSetting.ctlAdminEmail
                    strReturn = objMfpAdminSetting.ctlAdminEmail.GetValue

            End Select
            ' This only drops the local reference; the panel and its controls are not affected.
            objMfpAdminSetting = Nothing

            Return strReturn
        End Function

        '	<summary>
        '	画面表示値取得
        '	</summary>
        '	<param name="objControl">判定する画面</param>
        '	<param name="enmType">判定する項目</param>
        '	<returns>画面表示テキスト</returns>
        Public Shared Function GetDisplayValue(ByVal objControl As Control, _
                                               ByVal enmType As CConst.TypeAdminSetting) As String

            ' Uses the same dispatch as GetDisplayData but collects each field's GetText result,
            ' and returns an empty string for types not on this panel.
            Dim strReturn As String = ""
            Dim objMfpAdminSetting As MfpAdminSetting = CAdminSetting.GetControlType(objControl)

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlDeviceName
                    strReturn = objMfpAdminSetting.ctlDeviceName.GetText

                Case CConst.TypeAdminSetting.ctlSerialNumber
                    strReturn = objMfpAdminSetting.ctlSerialNumber.GetText

                Case CConst.TypeAdminSetting.ctlLocation
                    strReturn = objMfpAdminSetting.ctlLocation.GetText

                Case CConst.TypeAdminSetting.ctlAdminName
                    strReturn = objMfpAdminSetting.ctlAdminName.GetText

                Case CConst.TypeAdminSetting.ctlAdminPhone
                    strReturn = objMfpAdminSetting.ctlAdminPhone.GetText

                Case CConst.TypeAdminSetting.ctlAdminEmail
                    strReturn = objMfpAdminSetting.ctlAdminEmail.GetText

            End Select
            objMfpAdminSetting = Nothing

            Return strReturn
        End Function

        '	<summary>
        '	コントロール取得
        '	</summary>
        '	<param name="objControl">対象パネル</param>
        '	<param name="enmType">種別</param>
        '	<returns>コントロール</returns>
        Public Shared Function GetControl(ByVal objControl As Control, _
                                          ByVal enmType As CConst.TypeAdminSetting) As Control

            ' The cast happens before the type is checked, so a wrong panel throws even when
            ' enmType belongs to another screen.
            Dim objMfpAdminSetting As MfpAdminSetting = CAdminSetting.GetControlType(objControl)

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlDeviceName
                    Return objMfpAdminSetting.ctlDeviceName
                Case CConst.TypeAdminSetting.ctlSerialNumber
                    Return objMfpAdminSetting.ctlSerialNumber
                Case CConst.TypeAdminSetting.ctlLocation
                    Return objMfpAdminSetting.ctlLocation
                Case CConst.TypeAdminSetting.ctlAdminName
                    Return objMfpAdminSetting.ctlAdminName
                Case CConst.TypeAdminSetting.ctlAdminPhone
                    Return objMfpAdminSetting.ctlAdminPhone
                Case CConst.TypeAdminSetting.ctlAdminEmail
                    Return objMfpAdminSetting.ctlAdminEmail

                ' Any type not on this panel returns Nothing, so callers that act on the returned
                ' control need to test for it.
                Case Else
                    objMfpAdminSetting = Nothing
                    Return Nothing
            End Select

        End Function

        '	<summary>
        '	DBからのデフォルト値取得
        '	</summary>
        '	<param name="objOriginalDeviceAdminSetting">DB取得値</param>
        '	<param name="enmType">種別</param>
        '	<returns>デフォルト値</returns>
        Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As CDeviceAdminSetting, _
                                              ByVal enmType As CConst.TypeAdminSetting, _
                                              ByVal objControl As Control) As String

            ' Reads from the CDeviceAdminSetting that is passed in, not from the screen; types
            ' outside the six fields give an empty string.
            Dim strReturn As String = ""

            With objOriginalDeviceAdminSetting
                Select Case enmType
                    Case CConst.TypeAdminSetting.ctlDeviceName
                        ' Device name and location come from the contact block of the device's
                        ' general info, while the administrator name, phone and e-mail below come
                        ' from PermanentSetting.Admin.
                        strReturn = .DeviceDetailInfo.DeviceGeneralInfo.UserContanct.Name

                    Case CConst.TypeAdminSetting.ctlSerialNumber
                        ' The serial number is read from the general info itself, not from the
                        ' contact block.
                        strReturn = .DeviceDetailInfo.DeviceGeneralInfo.SerialNumber

                    Case CConst.TypeAdminSetting.ctlLocation
                        strReturn = .DeviceDetailInfo.DeviceGeneralInfo.UserContanct.Location

                    Case CConst.TypeAdminSetting.ctlAdminName
                        strReturn = .PermanentSetting.Admin.Name

                    Case CConst.TypeAdminSetting.ctlAdminPhone
                        strReturn = .PermanentSetting.Admin.InternalTelephone

                    Case CConst.TypeAdminSetting.ctlAdminEmail
                        strReturn = .PermanentSetting.Admin.Address

                End Select
            End With

            Return strReturn
        End Function

        '	<summary>
        '	画面表示
        '	</summary>
        '	<param name="objControl">画面</param>
        '	<param name="enmType">種別</param>
        Public Shared Sub VisibleTargetPanel(ByVal objControl As Control, _
                                             ByVal enmType As CConst.TypeAdminSetting)

            ' This only sets Visible to True and never hides a field; unknown types change
            ' nothing.
            Dim objMfpAdminSetting As MfpAdminSetting = CAdminSetting.GetControlType(objControl)

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlDeviceName
                    objMfpAdminSetting.ctlDeviceName.Visible = True

                Case CConst.TypeAdminSetting.ctlSerialNumber
                    objMfpAdminSetting.ctlSerialNumber.Visible = True

                Case CConst.TypeAdminSetting.ctlLocation
                    objMfpAdminSetting.ctlLocation.Visible = True

                Case CConst.TypeAdminSetting.ctlAdminName
                    objMfpAdminSetting.ctlAdminName.Visible = True

                Case CConst.TypeAdminSetting.ctlAdminPhone
                    objMfpAdminSetting.ctlAdminPhone.Visible = True

                Case CConst.TypeAdminSetting.ctlAdminEmail
                    objMfpAdminSetting.ctlAdminEmail.Visible = True

            End Select
            objMfpAdminSetting = Nothing

        End Sub

        '	<summary>
        '	GUI値設定
        '	</summary>
        '	<param name="objControl">画面</param>
        '	<param name="objDeviceAdminSetting">設定情報</param>
        Public Shared Sub GUIToObject(ByVal objControl As Control, _
                                      ByRef objDeviceAdminSetting As CDeviceAdminSetting)

            ' The panel's own GUIToObject copies the control contents into objDeviceAdminSetting,
            ' and this method just forwards the call after the cast.
            CAdminSetting.GetControlType(objControl).GUIToObject(objDeviceAdminSetting)

        End Sub

        '	<summary>
        '	画面初期化
        '	</summary>
        '	<param name="objControl">対象パネル</param>
        '	<param name="objParameterInfo">パラメータ情報</param>
        Public Shared Sub InitControl(ByVal objControl As Control, _
                                      ByVal objParameterInfo As CParameterInfo)

            Dim objMfpAdminSetting As MfpAdminSetting = CAdminSetting.GetControlType(objControl)

            ' All six fields share the panel's ToolTip1 and the same parameter info, and all show
            ' their value on the spread; they differ only in definition item, input type and
            ' read-only flag.
            With objMfpAdminSetting
                .ctlDeviceName.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlDeviceName), _
                                           PsaInputText.ControlType.Alphanumeric, _
                                           .ToolTip1, _
                                           objParameterInfo, _
                                           CConst.IsReadOnly.No, _
                                           CConst.DoDispValueOnSpread.Yes)

                ' The serial number is the only read-only field, and the only one whose definition
                ' item from GetDefineItem is Nothing.
                .ctlSerialNumber.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlSerialNumber), _
                                             PsaInputText.ControlType.String, _
                                             .ToolTip1, _
                                             objParameterInfo, _
                                             CConst.IsReadOnly.Yes, _
                                             CConst.DoDispValueOnSpread.Yes)

                .ctlLocation.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlLocation), _
                                         PsaInputText.ControlType.Alphanumeric, _
                                         .ToolTip1, _
                                         objParameterInfo, _
                                         CConst.IsReadOnly.No, _
                                         CConst.DoDispValueOnSpread.Yes)

                .ctlAdminName.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlAdminName), _
                                          PsaInputText.ControlType.String, _
                                          .ToolTip1, _
                                          objParameterInfo, _
                                          CConst.IsReadOnly.No, _
                                          CConst.DoDispValueOnSpread.Yes)

                ' The phone field uses the AdminFacsimile input type, not String or Alphanumeric
                ' like the other fields.
                .ctlAdminPhone.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlAdminPhone), _
                                           PsaInputText.ControlType.AdminFacsimile, _
                                           .ToolTip1, _
                                           objParameterInfo, _
                                           CConst.IsReadOnly.No, _
                                           CConst.DoDispValueOnSpread.Yes)

                .ctlAdminEmail.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlAdminEmail), _
                                           PsaInputText.ControlType.Alphanumeric, _
                                           .ToolTip1, _
                                           objParameterInfo, _
                                           CConst.IsReadOnly.No, _
                                           CConst.DoDispValueOnSpread.Yes)

            End With
            objMfpAdminSetting = Nothing

        End Sub

#End Region

#Region "Private Method"

        '	<summary>
        '	対象項目取得
        '	</summary>
        '	<param name="enmType">種別</param>
        '	<returns>対象項目</returns>
        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As CDefineItem

            ' Device name and location map to the user-contact definitions of the device info, and
            ' the administrator fields map to the permanent admin definitions.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlDeviceName
                    Return DefDeviceInfoDetail_System.UserContact.Name
                Case CConst.TypeAdminSetting.ctlSerialNumber
                    ' The serial number has no definition item; InitControl pairs this Nothing
                    ' with a read-only field.
                    Return Nothing
                Case CConst.TypeAdminSetting.ctlLocation
                    Return DefDeviceInfoDetail_System.UserContact.Location
                Case CConst.TypeAdminSetting.ctlAdminName
                    Return DefDevicePermanentSetting_Admin.Name
                Case CConst.TypeAdminSetting.ctlAdminPhone
                    Return DefDevicePermanentSetting_Admin.InternalTelephone
                Case CConst.TypeAdminSetting.ctlAdminEmail
                    Return DefDevicePermanentSetting_Admin.Address

                Case Else
                    ' Any other type also has no definition item.
                    Return Nothing
            End Select

        End Function

#End Region

    End Class
End Namespace
