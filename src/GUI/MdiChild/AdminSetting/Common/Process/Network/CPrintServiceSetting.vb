' Connects the four print-service items of an MfpPrintServiceSetting panel (enable flag, printer
' name, place name, printer info) to the admin-setting screen through Shared methods keyed by
' CConst.TypeAdminSetting. Every public method except GetDefaultData first casts the given Control
' to that panel and then picks the child control for the requested item. GetDefaultData instead
' reads the matching value from the PrintService section of the device's original settings.
' InitControl sets up the four child controls and GUIToObject leaves writing back to the panel's
' own GUIToObject. An item type outside the four gives an empty string, Nothing or no change,
' depending on the method.
Option Strict On
Option Explicit On
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.CParameterInfo
Imports DataClass = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Validater
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.ToolTipValidation
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Properties
Namespace GUI.MdiChild.AdminSetting.Common.Process.Network
	''' <summary>
	''' The class keeps no fields and every member is Shared, so the same methods serve any panel
	''' instance passed in and nothing carries over between calls.
	''' </summary>
	Public Class CPrintServiceSetting

        ''' <summary>
        ''' Controlをキャストで変換
        ''' </summary>
        ''' <param name="objControl">指定コントロール</param>
        ''' <returns>変換Control</returns>
        ''' <remarks></remarks>
        Private Shared Function GetControlType(ByVal objControl As Windows.Forms.Control) As MfpPrintServiceSetting
            ' CType only succeeds when the control really is an MfpPrintServiceSetting, and an
            ' InvalidCastException comes back to the caller otherwise. A Nothing argument passes
            ' through as Nothing, and the member access in the calling method then fails.
            Return CType(objControl, MfpPrintServiceSetting)
        End Function

        ''' <summary>
        ''' Control上の現在の表示値を取得
        ''' </summary>
        ''' <param name="objControl">コントロール</param>
        ''' <param name="enmType">取得値タイプ</param>
        ''' <returns>現在表示値</returns>
        ''' <remarks></remarks>
        Public Shared Function GetDisplayData(ByVal objControl As Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As String
            Dim ReturnValue As String = ""
            ' Each item is read with the child's GetValue, while GetDisplayValue below reads the
            ' same child with GetText. An item type that matches no Case leaves the initial empty
            ' string, so a caller cannot tell an unknown type from an empty field.
            Dim obj As MfpPrintServiceSetting = GetControlType(objControl)

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlPrintServiceEnable
                    ReturnValue = obj.ctlPrintServiceEnable.GetValue()
                Case CConst.TypeAdminSetting.ctlPrintServicePrinterName
                    ReturnValue = obj.ctlPrintServicePrinterName.GetValue()
                Case CConst.TypeAdminSetting.ctlPrintServicePlaceName
                    ReturnValue = obj.ctlPrintServicePlaceName.GetValue()
                Case CConst.TypeAdminSetting.ctlPrintServicePrinterInfo
                    ReturnValue = obj.ctlPrintServicePrinterInfo.GetValue()
            End Select

            ' Clearing the local reference only drops this method's handle; the panel and its
            ' controls are left as they were.
            obj = Nothing
            Return ReturnValue
        End Function

        ''' <summary>
        ''' Control上の現在の表示値を取得
        ''' </summary>
        ''' <param name="objControl">コントロール</param>
        ''' <param name="enmType">取得値タイプ</param>
        ''' <returns>現在表示値</returns>
        ''' <remarks></remarks>
        Public Shared Function GetDisplayValue(ByVal objControl As Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As String
            Dim ReturnValue As String = ""
            Dim obj As MfpPrintServiceSetting = GetControlType(objControl)

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlPrintServiceEnable
                    ' Same item mapping as GetDisplayData, but each child is read through GetText
                    ' instead of GetValue.
                    ReturnValue = obj.ctlPrintServiceEnable.GetText()
                Case CConst.TypeAdminSetting.ctlPrintServicePrinterName
                    ReturnValue = obj.ctlPrintServicePrinterName.GetText()
                Case CConst.TypeAdminSetting.ctlPrintServicePlaceName
                    ReturnValue = obj.ctlPrintServicePlaceName.GetText()
                Case CConst.TypeAdminSetting.ctlPrintServicePrinterInfo
                    ReturnValue = obj.ctlPrintServicePrinterInfo.GetText()
            End Select

            obj = Nothing
            Return ReturnValue
        End Function

        ''' <summary>
        ''' Control上の項目コントロールを取得
        ''' </summary>
        ''' <param name="enmType">ColHeaderType</param>
        ''' <returns>Control</returns>
        ''' <remarks></remarks>
        Public Shared Function GetControl(ByVal objControl As Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As Windows.Forms.Control
            Dim ReturnControl As MfpPrintServiceSetting = GetControlType(objControl)

            ' The child is returned as a plain Control, so a caller that needs item-specific
            ' members has to cast it back to the child's own type.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlPrintServiceEnable
                    Return ReturnControl.ctlPrintServiceEnable
                Case CConst.TypeAdminSetting.ctlPrintServicePrinterName
                    Return ReturnControl.ctlPrintServicePrinterName
                Case CConst.TypeAdminSetting.ctlPrintServicePlaceName
                    Return ReturnControl.ctlPrintServicePlaceName
                Case CConst.TypeAdminSetting.ctlPrintServicePrinterInfo
                    Return ReturnControl.ctlPrintServicePrinterInfo
                ' Any type outside the four print-service items returns Nothing, and callers must
                ' check for it before using the result.
                Case Else
                    ReturnControl = Nothing
                    Return Nothing
            End Select

        End Function

        ''' <summary>
        ''' デフォルトデータを取得
        ''' </summary>
        ''' <param name="objOriginalDeviceAdminSetting">CDeviceAdminSetting</param>
        ''' <param name="enmType">取得タイプ</param>
        ''' <returns>デフォルトデータ</returns>
        ''' <remarks></remarks>
        Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As CDeviceAdminSetting, _
                                              ByVal enmType As CConst.TypeAdminSetting, _
                                              ByVal objControl As Windows.Forms.Control) As String
            Dim ReturnValue As String = ""

            ' Defaults come from the original settings object passed in, through
            ' NetworkSetting.WebService.PrintService, not from the panel. The objControl argument
            ' is not read in this method.
            Dim obj As CPrintService = objOriginalDeviceAdminSetting.NetworkSetting.WebService.PrintService

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlPrintServiceEnable
                    ' The enable flag is turned into text with CStr, so its default string is VB's
                    ' conversion of that value rather than text produced by the check control.
                    ReturnValue = CStr(obj.IsEnable)

                Case CConst.TypeAdminSetting.ctlPrintServicePrinterName
                    ReturnValue = obj.PrinterName

                Case CConst.TypeAdminSetting.ctlPrintServicePlaceName
                    ReturnValue = obj.PlaceName

                Case CConst.TypeAdminSetting.ctlPrintServicePrinterInfo
                    ReturnValue = obj.PrinterInfo

            End Select

            obj = Nothing
            Return ReturnValue
        End Function

        ''' <summary>
        ''' visible true
        ''' </summary>
        ''' <param name="objControl">Control</param>
        ''' <param name="enmType">displaycategory</param>
        ''' <remarks>MultiMDIChildMng/CPrinterbind.vb</remarks>
        Public Shared Sub VisibleTargetPanel(ByVal objControl As Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting)
            Dim ObjPanel As MfpPrintServiceSetting = GetControlType(objControl)

            ' Only the requested child is made visible; the others keep their current visibility,
            ' and nothing here ever hides a control. An unmatched type changes nothing.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlPrintServiceEnable
                    ObjPanel.ctlPrintServiceEnable.Visible = True
                Case CConst.TypeAdminSetting.ctlPrintServicePrinterName
                    ObjPanel.ctlPrintServicePrinterName.Visible = True
                Case CConst.TypeAdminSetting.ctlPrintServicePlaceName
                    ObjPanel.ctlPrintServicePlaceName.Visible = True
                Case CConst.TypeAdminSetting.ctlPrintServicePrinterInfo
                    ObjPanel.ctlPrintServicePrinterInfo.Visible = True
            End Select

            ObjPanel = Nothing
        End Sub

        ''' <summary>GUI値をCDeviceAdminSettingに設定</summary>
		''' <param name="objControl">Control</param>
		''' <param name="objDeviceAdminSetting">CDeviceAdminSetting</param>
		''' <remarks></remarks>
		Public Shared Sub GUIToObject(ByVal objControl As Windows.Forms.Control, ByRef objDeviceAdminSetting As CDeviceAdminSetting)
            ' All mapping of GUI values into the settings object happens inside the panel's own
            ' GUIToObject; this method only casts and forwards the argument.
            GetControlType(objControl).GUIToObject(objDeviceAdminSetting)
        End Sub

        ''' <summary>
        ''' Controlを項目に合わせて初期化
        ''' </summary>
        ''' <param name="objControl">Control</param>
        ''' <param name="objParameterInfo"></param>
        ''' <remarks></remarks>
        Public Shared Sub InitControl(ByVal objControl As Windows.Forms.Control, _
                                      ByVal objParameterInfo As CParameterInfo)
            ' The enable check gets its on and off texts from ManageOnMessage and
            ' ManageOffMessage. The three text fields each get the define item for their own type
            ' from GetDefineItem, the EasyClearAlphaString input type, and editable,
            ' shown-on-spread settings. All four share the panel's ToolTip1 and the same parameter
            ' info.
            Dim obj As MfpPrintServiceSetting = GetControlType(objControl)

            '**********************************************************************
            '機能有効		UCtlAdminCheck
            'プリンター名	UCtlAdminText
            '地点名	        UCtlAdminText
            '印刷機情報	    UCtlAdminText
            '**********************************************************************
            '機能有効
            obj.ctlPrintServiceEnable.InitControl(objParameterInfo.ManageOnMessage, objParameterInfo.ManageOffMessage, obj.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            'プリンター名
            obj.ctlPrintServicePrinterName.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlPrintServicePrinterName), PsaInputText.ControlType.EasyClearAlphaString, obj.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
            '地点名
            obj.ctlPrintServicePlaceName.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlPrintServicePlaceName), PsaInputText.ControlType.EasyClearAlphaString, obj.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
            '印刷機情報
            obj.ctlPrintServicePrinterInfo.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlPrintServicePrinterInfo), PsaInputText.ControlType.EasyClearAlphaString, obj.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)

            obj = Nothing
        End Sub

        ''' <summary>
        ''' DefineItemを取得
        ''' PsaInputTextコントロール初期化に使う
        ''' </summary>
        ''' <param name="enmType"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As DataClass.CDefineItem
            ' Maps each item type to its definition under
            ' DefDeviceInfoDetail_WebService.PrintService. InitControl calls it only for the three
            ' text fields, because the enable check is set up without a define item.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlPrintServiceEnable
                    '機能有効	
                    Return DefDeviceInfoDetail_WebService.PrintService.Enable
                Case CConst.TypeAdminSetting.ctlPrintServicePrinterName
                    'プリンター名
                    Return DefDeviceInfoDetail_WebService.PrintService.PrinterName
                Case CConst.TypeAdminSetting.ctlPrintServicePlaceName
                    '地点名
                    Return DefDeviceInfoDetail_WebService.PrintService.PlaceName
                Case CConst.TypeAdminSetting.ctlPrintServicePrinterInfo
                    '印刷機情報
                    Return DefDeviceInfoDetail_WebService.PrintService.PrinterInfo
                ' Unknown item types give Nothing, which would reach a text control's InitControl
                ' as an empty definition.
                Case Else
                    Return Nothing
            End Select
        End Function

    End Class
End Namespace
