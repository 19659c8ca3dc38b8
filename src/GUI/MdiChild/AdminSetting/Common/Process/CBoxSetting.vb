' Offers the box (USB) settings panel the same method names and signatures that CAdminSetting
' offers the administrator panel. Each shared method casts the Control to MfpBoxSetting and picks
' one of three on/off controls by a CConst.TypeAdminSetting value: scan to USB, USB print and USB
' to box. InitControl gives all three controls the on and off captions from the parameter info.
' GetDefaultData reads the matching flags from PermanentSetting.Box.UsbList of the stored
' settings, and GUIToObject leaves the writing back to the panel itself. Types outside these three
' give an empty string, Nothing or no change.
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
    Public Class CBoxSetting

#Region "Private Method"

        ''' <summary>
        ''' コントロール取得
        ''' </summary>
        ''' <param name="objControl">対象パネル</param>
        ''' <returns>ボックス設定画面</returns>
        Private Shared Function GetControlType(ByVal objControl As Control) As MfpBoxSetting
            ' DirectCast throws InvalidCastException for any control that is not an MfpBoxSetting,
            ' so every public method here needs the box panel itself.
            Return DirectCast(objControl, MfpBoxSetting)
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

            ' Stays empty for any type other than the three box fields, such as an administrator
            ' field passed in by mistake.
            Dim strReturn As String = ""
            Dim objMfpBoxSetting As MfpBoxSetting = CBoxSetting.GetControlType(objControl)

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlBoxScanToUsb
                    ' Reads GetValue, while GetDisplayValue reads GetText from the same control;
                    ' the two methods differ only in that call.
                    strReturn = objMfpBoxSetting.ctlBoxScanToUsb.GetValue

                Case CConst.TypeAdminSetting.ctlUsbPrint
                    strReturn = objMfpBoxSetting.ctlUsbPrint.GetValue

                Case CConst.TypeAdminSetting.ctlUsbToBox
                    strReturn = objMfpBoxSetting.ctlUsbToBox.GetValue

            End Select
            ' This only drops the local reference; the panel keeps its controls.
            objMfpBoxSetting = Nothing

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

            ' Uses the same three-way dispatch as GetDisplayData but returns each control's
            ' GetText result, or an empty string for other types.
            Dim strReturn As String = ""
            Dim objMfpBoxSetting As MfpBoxSetting = CBoxSetting.GetControlType(objControl)

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlBoxScanToUsb
                    strReturn = objMfpBoxSetting.ctlBoxScanToUsb.GetText

                Case CConst.TypeAdminSetting.ctlUsbPrint
                    strReturn = objMfpBoxSetting.ctlUsbPrint.GetText

                Case CConst.TypeAdminSetting.ctlUsbToBox
                    strReturn = objMfpBoxSetting.ctlUsbToBox.GetText

            End Select
            objMfpBoxSetting = Nothing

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

            ' The cast runs before the type is checked, so a wrong panel throws whatever enmType
            ' is.
            Dim objMfpBoxSetting As MfpBoxSetting = CBoxSetting.GetControlType(objControl)

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlBoxScanToUsb
                    Return objMfpBoxSetting.ctlBoxScanToUsb
                Case CConst.TypeAdminSetting.ctlUsbPrint
                    Return objMfpBoxSetting.ctlUsbPrint
                Case CConst.TypeAdminSetting.ctlUsbToBox
                    Return objMfpBoxSetting.ctlUsbToBox

                ' Types not on the box panel return Nothing, so callers that act on the result
                ' need to test for it.
                Case Else
                    objMfpBoxSetting = Nothing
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

            Dim strReturn As String = ""

            ' All three flags live in PermanentSetting.Box.UsbList of the stored settings, not on
            ' screen; a Nothing along that path throws before any case is tested.
            With objOriginalDeviceAdminSetting.PermanentSetting.Box.UsbList
                Select Case enmType
                    Case CConst.TypeAdminSetting.ctlBoxScanToUsb
                        ' Each flag goes through ToString, so all three cases share the String
                        ' result; other types give an empty string.
                        strReturn = .IsScanToUsb.ToString

                    Case CConst.TypeAdminSetting.ctlUsbPrint
                        strReturn = .IsUsbPrint.ToString

                    Case CConst.TypeAdminSetting.ctlUsbToBox
                        strReturn = .IsUsbToBox.ToString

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

            ' This only sets Visible to True and never hides a control; unknown types change
            ' nothing.
            Dim objMfpBoxSetting As MfpBoxSetting = CBoxSetting.GetControlType(objControl)

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlBoxScanToUsb
                    objMfpBoxSetting.ctlBoxScanToUsb.Visible = True

                Case CConst.TypeAdminSetting.ctlUsbPrint
                    objMfpBoxSetting.ctlUsbPrint.Visible = True

                Case CConst.TypeAdminSetting.ctlUsbToBox
                    objMfpBoxSetting.ctlUsbToBox.Visible = True

            End Select
            objMfpBoxSetting = Nothing

        End Sub

        '	<summary>
        '	GUI値設定
        '	</summary>
        '	<param name="objControl">画面</param>
        '	<param name="objDeviceAdminSetting">設定情報</param>
        Public Shared Sub GUIToObject(ByVal objControl As Control, _
                                      ByRef objDeviceAdminSetting As CDeviceAdminSetting)

            ' The panel's own GUIToObject copies the three control states into
            ' objDeviceAdminSetting, and this method just forwards the call after the cast.
            CBoxSetting.GetControlType(objControl).GUIToObject(objDeviceAdminSetting)

        End Sub

        '	<summary>
        '	画面初期化
        '	</summary>
        '	<param name="objControl">対象パネル</param>
        '	<param name="objParameterInfo">パラメータ情報</param>
        Public Shared Sub InitControl(ByVal objControl As Control, _
                                      ByVal objParameterInfo As CParameterInfo)

            Dim objMfpBoxSetting As MfpBoxSetting = CBoxSetting.GetControlType(objControl)

            With objMfpBoxSetting
                ' Unlike the administrator fields, these controls take no definition item or
                ' read-only flag. All three get the same OnMessage and OffMessage captions, share
                ' ToolTip1 and show their value on the spread.
                .ctlBoxScanToUsb.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, .ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
                .ctlUsbPrint.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, .ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
                .ctlUsbToBox.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, .ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            End With
            objMfpBoxSetting = Nothing

        End Sub

#End Region

#Region "Private Method"

        '	<summary>
        '	対象項目取得
        '	</summary>
        '	<param name="enmType">種別</param>
        '	<returns>対象項目</returns>
        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As CDefineItem

            ' Maps the three box fields to the UsbList definitions of the permanent box settings;
            ' any other type gives Nothing.
            With DefDevicePermanentSetting_Box.UsbList
                Select Case enmType
                    Case CConst.TypeAdminSetting.ctlBoxScanToUsb
                        Return .ScanToUsb
                    Case CConst.TypeAdminSetting.ctlUsbPrint
                        Return .UsbPrint
                    Case CConst.TypeAdminSetting.ctlUsbToBox
                        Return .UsbToBox

                    Case Else
                        Return Nothing
                End Select
            End With

        End Function

#End Region

    End Class

End Namespace
