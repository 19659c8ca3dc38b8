' Converts between the IPP settings panel (MfpIppSetting) and the IPP portion of the device admin
' data object. It is a stateless helper with only Shared members and no fields. Each public method
' takes the panel as a plain Control, casts it with GetControlType, and then branches on a
' TypeAdminSetting value to reach one of nineteen child controls: eight on/off switches, three
' text fields, eight printer URIs and one authentication control. InitControl configures every
' child control. GetDisplayData, GetDisplayValue and GetControl read from the panel, and
' GetDefaultData reads the previously acquired data object. GUIToObject hands writing back to the
' panel itself.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Validater
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility

Namespace GUI.MdiChild.AdminSetting.Common.Process.Network
	Public Class CIppSetting

#Region " コントロール取得 "

		''' <summary>
		''' Every public method except GetDefaultData casts its argument through this first, and
		''' GetDefaultData does so only for the authentication case. CType on a reference type
		''' throws InvalidCastException when objControl is some other control type. A Nothing
		''' argument casts to Nothing and fails only at the first member access in the caller.
		''' </summary>
		Private Shared Function GetControlType(ByVal objControl As System.Windows.Forms.Control) As GUI.MdiChild.AdminSetting.Network.MfpIppSetting
			Return CType(objControl, GUI.MdiChild.AdminSetting.Network.MfpIppSetting)
		End Function

#End Region

#Region " 表示データ取得 "

		''' <summary>
		''' Returns the child control's GetValue result for the chosen item, while GetDisplayValue
		''' uses GetText on the same control. An enum value outside these nineteen cases matches no
		''' branch and returns "". The same nineteen-way mapping is repeated in GetDisplayValue,
		''' GetControl, VisibleTargetPanel and GetDefaultData. A newly added IPP item has to be
		''' added to each of them and to InitControl.
		''' </summary>
		Public Shared Function GetDisplayData(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As String
			Dim strValue As String = ""
			Dim ctlSetting As GUI.MdiChild.AdminSetting.Network.MfpIppSetting = GetControlType(objControl)
			Select Case enmType
				Case CConst.TypeAdminSetting.ctlIppSetting
					strValue = ctlSetting.ctlIppSetting.GetValue
				Case CConst.TypeAdminSetting.ctlIppAcceptingJob
					strValue = ctlSetting.ctlIppAcceptingJob.GetValue
				Case CConst.TypeAdminSetting.ctlIppPrintJob
					strValue = ctlSetting.ctlIppPrintJob.GetValue
				Case CConst.TypeAdminSetting.ctlIppJobEnable
					strValue = ctlSetting.ctlIppJobEnable.GetValue
				Case CConst.TypeAdminSetting.ctlIppJobCancel
					strValue = ctlSetting.ctlIppJobCancel.GetValue
				Case CConst.TypeAdminSetting.ctlIppJobAttribute
					strValue = ctlSetting.ctlIppJobAttribute.GetValue
				Case CConst.TypeAdminSetting.ctlIppJobOperation
					strValue = ctlSetting.ctlIppJobOperation.GetValue
				Case CConst.TypeAdminSetting.ctlIppPrinterAttribute
					strValue = ctlSetting.ctlIppPrinterAttribute.GetValue
				Case CConst.TypeAdminSetting.ctlIppPrinterName
					strValue = ctlSetting.ctlIppPrinterName.GetValue
				Case CConst.TypeAdminSetting.ctlIppLocation
					strValue = ctlSetting.ctlIppLocation.GetValue
				Case CConst.TypeAdminSetting.ctlIppInfo
					strValue = ctlSetting.ctlIppInfo.GetValue
				Case CConst.TypeAdminSetting.ctlIppPrinterUri1
					strValue = ctlSetting.ctlIppPrinterUri1.GetValue
				Case CConst.TypeAdminSetting.ctlIppPrinterUri2
					strValue = ctlSetting.ctlIppPrinterUri2.GetValue
				Case CConst.TypeAdminSetting.ctlIppPrinterUri3
					strValue = ctlSetting.ctlIppPrinterUri3.GetValue
				Case CConst.TypeAdminSetting.ctlIppPrinterUri4
					strValue = ctlSetting.ctlIppPrinterUri4.GetValue
				Case CConst.TypeAdminSetting.ctlIppPrinterUri5
					strValue = ctlSetting.ctlIppPrinterUri5.GetValue
				Case CConst.TypeAdminSetting.ctlIppPrinterUri6
					strValue = ctlSetting.ctlIppPrinterUri6.GetValue
				Case CConst.TypeAdminSetting.ctlIppPrinterUri7
					strValue = ctlSetting.ctlIppPrinterUri7.GetValue
				Case CConst.TypeAdminSetting.ctlIppPrinterUri8
					strValue = ctlSetting.ctlIppPrinterUri8.GetValue
				Case CConst.TypeAdminSetting.ctlIppAuthSetting
					strValue = ctlSetting.ctlIppAuthSetting.GetValue
			End Select
			' This only clears the local reference; the panel and its children stay alive and
			' undisposed because the form still owns them.
			ctlSetting = Nothing
			Return strValue
		End Function

		''' <summary>
		''' This follows the same item-to-control mapping as GetDisplayData but reads GetText
		''' instead of GetValue. For example, for ctlIppPrinterName it returns whatever
		''' ctlIppPrinterName.GetText yields. An unmatched enum value likewise returns "".
		''' </summary>
		Public Shared Function GetDisplayValue(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As String
			Dim strValue As String = ""
			Dim ctlSetting As GUI.MdiChild.AdminSetting.Network.MfpIppSetting = GetControlType(objControl)
			Select Case enmType
				Case CConst.TypeAdminSetting.ctlIppSetting
					strValue = ctlSetting.ctlIppSetting.GetText
				Case CConst.TypeAdminSetting.ctlIppAcceptingJob
					strValue = ctlSetting.ctlIppAcceptingJob.GetText
				Case CConst.TypeAdminSetting.ctlIppPrintJob
					strValue = ctlSetting.ctlIppPrintJob.GetText
				Case CConst.TypeAdminSetting.ctlIppJobEnable
					strValue = ctlSetting.ctlIppJobEnable.GetText
				Case CConst.TypeAdminSetting.ctlIppJobCancel
					strValue = ctlSetting.ctlIppJobCancel.GetText
				Case CConst.TypeAdminSetting.ctlIppJobAttribute
					strValue = ctlSetting.ctlIppJobAttribute.GetText
				Case CConst.TypeAdminSetting.ctlIppJobOperation
					strValue = ctlSetting.ctlIppJobOperation.GetText
				Case CConst.TypeAdminSetting.ctlIppPrinterAttribute
					strValue = ctlSetting.ctlIppPrinterAttribute.GetText
				Case CConst.TypeAdminSetting.ctlIppPrinterName
					strValue = ctlSetting.ctlIppPrinterName.GetText
				Case CConst.TypeAdminSetting.ctlIppLocation
					strValue = ctlSetting.ctlIppLocation.GetText
				Case CConst.TypeAdminSetting.ctlIppInfo
					strValue = ctlSetting.ctlIppInfo.GetText
				Case CConst.TypeAdminSetting.ctlIppPrinterUri1
					strValue = ctlSetting.ctlIppPrinterUri1.GetText
				Case CConst.TypeAdminSetting.ctlIppPrinterUri2
					strValue = ctlSetting.ctlIppPrinterUri2.GetText
				Case CConst.TypeAdminSetting.ctlIppPrinterUri3
					strValue = ctlSetting.ctlIppPrinterUri3.GetText
				Case CConst.TypeAdminSetting.ctlIppPrinterUri4
					strValue = ctlSetting.ctlIppPrinterUri4.GetText
				Case CConst.TypeAdminSetting.ctlIppPrinterUri5
					strValue = ctlSetting.ctlIppPrinterUri5.GetText
				Case CConst.TypeAdminSetting.ctlIppPrinterUri6
					strValue = ctlSetting.ctlIppPrinterUri6.GetText
				Case CConst.TypeAdminSetting.ctlIppPrinterUri7
					strValue = ctlSetting.ctlIppPrinterUri7.GetText
				Case CConst.TypeAdminSetting.ctlIppPrinterUri8
					strValue = ctlSetting.ctlIppPrinterUri8.GetText
				Case CConst.TypeAdminSetting.ctlIppAuthSetting
					strValue = ctlSetting.ctlIppAuthSetting.GetText
			End Select
			ctlSetting = Nothing
			Return strValue
		End Function

		''' <summary>
		''' Returns the child control itself, typed as a plain Control, so callers can set
		''' properties or focus on it directly. Unlike the string getters, an unmatched enum value
		''' returns Nothing rather than an empty value, so callers must check for Nothing before
		''' use.
		''' </summary>
		Public Shared Function GetControl(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As System.Windows.Forms.Control
			Dim ctlSetting As GUI.MdiChild.AdminSetting.Network.MfpIppSetting = GetControlType(objControl)
			Select Case enmType
				Case CConst.TypeAdminSetting.ctlIppSetting
					Return ctlSetting.ctlIppSetting
				Case CConst.TypeAdminSetting.ctlIppAcceptingJob
					Return ctlSetting.ctlIppAcceptingJob
				Case CConst.TypeAdminSetting.ctlIppPrintJob
					Return ctlSetting.ctlIppPrintJob
				Case CConst.TypeAdminSetting.ctlIppJobEnable
					Return ctlSetting.ctlIppJobEnable
				Case CConst.TypeAdminSetting.ctlIppJobCancel
					Return ctlSetting.ctlIppJobCancel
				Case CConst.TypeAdminSetting.ctlIppJobAttribute
					Return ctlSetting.ctlIppJobAttribute
				Case CConst.TypeAdminSetting.ctlIppJobOperation
					Return ctlSetting.ctlIppJobOperation
				Case CConst.TypeAdminSetting.ctlIppPrinterAttribute
					Return ctlSetting.ctlIppPrinterAttribute
				Case CConst.TypeAdminSetting.ctlIppPrinterName
					Return ctlSetting.ctlIppPrinterName
				Case CConst.TypeAdminSetting.ctlIppLocation
					Return ctlSetting.ctlIppLocation
				Case CConst.TypeAdminSetting.ctlIppInfo
					Return ctlSetting.ctlIppInfo
				Case CConst.TypeAdminSetting.ctlIppPrinterUri1
					Return ctlSetting.ctlIppPrinterUri1
				Case CConst.TypeAdminSetting.ctlIppPrinterUri2
					Return ctlSetting.ctlIppPrinterUri2
				Case CConst.TypeAdminSetting.ctlIppPrinterUri3
					Return ctlSetting.ctlIppPrinterUri3
				Case CConst.TypeAdminSetting.ctlIppPrinterUri4
					Return ctlSetting.ctlIppPrinterUri4
				Case CConst.TypeAdminSetting.ctlIppPrinterUri5
					Return ctlSetting.ctlIppPrinterUri5
				Case CConst.TypeAdminSetting.ctlIppPrinterUri6
					Return ctlSetting.ctlIppPrinterUri6
				Case CConst.TypeAdminSetting.ctlIppPrinterUri7
					Return ctlSetting.ctlIppPrinterUri7
				Case CConst.TypeAdminSetting.ctlIppPrinterUri8
					Return ctlSetting.ctlIppPrinterUri8
				Case CConst.TypeAdminSetting.ctlIppAuthSetting
					Return ctlSetting.ctlIppAuthSetting
				Case Else
					ctlSetting = Nothing
					Return Nothing
			End Select
		End Function

#End Region

#Region " 取得済み装置管理情報の取得 "

		''' <summary>
		''' Reads the value for one item from the data object that was acquired from the device
		''' earlier, not from the panel. objControl is used only for ctlIppAuthSetting, so for the
		''' other eighteen cases it is never cast or touched. Switch values become strings through
		''' ToString on the data object's IsEnable or IsAcceptingJob members. Text items are
		''' returned as stored on the data object, and unmatched enum values give "".
		''' </summary>
		Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As DataObjectV511s.Device.CDeviceAdminSetting, ByVal enmType As CConst.TypeAdminSetting, ByVal objControl As System.Windows.Forms.Control) As String
			Dim strValue As String = ""
			Dim objIpp As DataObjectV511s.Device.AdminSetting.Network.CIpp = objOriginalDeviceAdminSetting.NetworkSetting.Ipp
			Select Case enmType
				Case CConst.TypeAdminSetting.ctlIppSetting
					strValue = objIpp.IsEnable.ToString()
				Case CConst.TypeAdminSetting.ctlIppAcceptingJob
					strValue = objIpp.IsAcceptingJob.ToString()
				Case CConst.TypeAdminSetting.ctlIppPrintJob
					' Each operation switch is found in OperationList by a literal type name, and
					' these names do not all mirror the control names. ctlIppJobEnable reads
					' "ValidateJob", ctlIppJobOperation reads "GetJobs", and ctlIppJobAttribute
					' reads "GetJobAttributes". A renamed operation type must be changed in these
					' strings too.
					strValue = objIpp.OperationList.GetItemByType("PrintJob").IsEnable.ToString()
				Case CConst.TypeAdminSetting.ctlIppJobEnable
					strValue = objIpp.OperationList.GetItemByType("ValidateJob").IsEnable.ToString()
				Case CConst.TypeAdminSetting.ctlIppJobCancel
					strValue = objIpp.OperationList.GetItemByType("CancelJob").IsEnable.ToString()
				Case CConst.TypeAdminSetting.ctlIppJobAttribute
					strValue = objIpp.OperationList.GetItemByType("GetJobAttributes").IsEnable.ToString()
				Case CConst.TypeAdminSetting.ctlIppJobOperation
					strValue = objIpp.OperationList.GetItemByType("GetJobs").IsEnable.ToString()
				Case CConst.TypeAdminSetting.ctlIppPrinterAttribute
					strValue = objIpp.OperationList.GetItemByType("GetPrinterAttributes").IsEnable.ToString()
				Case CConst.TypeAdminSetting.ctlIppPrinterName
					strValue = objIpp.PrinterName
				Case CConst.TypeAdminSetting.ctlIppLocation
					strValue = objIpp.Location
				Case CConst.TypeAdminSetting.ctlIppInfo
					strValue = objIpp.Info
				Case CConst.TypeAdminSetting.ctlIppPrinterUri1
					' Printer URI slots are looked up by their one-based index passed as a string,
					' "1" through "8". Slots 1 to 6 are read directly, with no Nothing check on
					' the lookup result.
					strValue = objIpp.PrinterUriList.GetItemByIndex("1").Uri
				Case CConst.TypeAdminSetting.ctlIppPrinterUri2
					strValue = objIpp.PrinterUriList.GetItemByIndex("2").Uri
				Case CConst.TypeAdminSetting.ctlIppPrinterUri3
					strValue = objIpp.PrinterUriList.GetItemByIndex("3").Uri
				Case CConst.TypeAdminSetting.ctlIppPrinterUri4
					strValue = objIpp.PrinterUriList.GetItemByIndex("4").Uri
				Case CConst.TypeAdminSetting.ctlIppPrinterUri5
					strValue = objIpp.PrinterUriList.GetItemByIndex("5").Uri
				Case CConst.TypeAdminSetting.ctlIppPrinterUri6
					strValue = objIpp.PrinterUriList.GetItemByIndex("6").Uri
				Case CConst.TypeAdminSetting.ctlIppPrinterUri7
					' Slots 7 and 8 are checked before use, so a list holding only six URIs gives
					' "" for ctlIppPrinterUri7 and ctlIppPrinterUri8. This comes from the initial
					' value of strValue. The lookup runs twice, once for the check and once for
					' the read.
					If Not objIpp.PrinterUriList.GetItemByIndex("7") Is Nothing Then strValue = objIpp.PrinterUriList.GetItemByIndex("7").Uri
				Case CConst.TypeAdminSetting.ctlIppPrinterUri8
					If Not objIpp.PrinterUriList.GetItemByIndex("8") Is Nothing Then strValue = objIpp.PrinterUriList.GetItemByIndex("8").Uri
				Case CConst.TypeAdminSetting.ctlIppAuthSetting
					' The six authentication fields are IsEnable, AuthenticationType, UserName,
					' IsPasswordEnable, Password and Realm. The panel's authentication control
					' packs them into one string through CreateValueList, so the string format
					' belongs to that control and not to this class. objControl must therefore be
					' a valid MfpIppSetting panel for this item, or the cast in GetControlType
					' fails.
					With objIpp.IppAuthentication
						strValue = GetControlType(objControl).ctlIppAuthSetting.CreateValueList(.IsEnable, .AuthenticationType, .UserName, .IsPasswordEnable, .Password, .Realm)
					End With
			End Select
			objIpp = Nothing
			Return strValue
		End Function

#End Region

#Region " パネル表示 "

		''' <summary>
		''' 対象のパネルを表示する
		''' </summary>
		''' <param name="objControl">タブコントロール(CtlNetwork)</param>
		''' <param name="enmType">操作権限種類</param>
		Public Shared Sub VisibleTargetPanel(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting)
			' Only ever sets Visible to True on the matching child control and never hides
			' anything. A caller that needs a single item shown must hide the others itself. An
			' unmatched enum value changes nothing.
			Dim ctlSetting As GUI.MdiChild.AdminSetting.Network.MfpIppSetting = GetControlType(objControl)
			Select Case enmType
				Case CConst.TypeAdminSetting.ctlIppSetting
					ctlSetting.ctlIppSetting.Visible = True
				Case CConst.TypeAdminSetting.ctlIppAcceptingJob
					ctlSetting.ctlIppAcceptingJob.Visible = True
				Case CConst.TypeAdminSetting.ctlIppPrintJob
					ctlSetting.ctlIppPrintJob.Visible = True
				Case CConst.TypeAdminSetting.ctlIppJobEnable
					ctlSetting.ctlIppJobEnable.Visible = True
				Case CConst.TypeAdminSetting.ctlIppJobCancel
					ctlSetting.ctlIppJobCancel.Visible = True
				Case CConst.TypeAdminSetting.ctlIppJobAttribute
					ctlSetting.ctlIppJobAttribute.Visible = True
				Case CConst.TypeAdminSetting.ctlIppJobOperation
					ctlSetting.ctlIppJobOperation.Visible = True
				Case CConst.TypeAdminSetting.ctlIppPrinterAttribute
					ctlSetting.ctlIppPrinterAttribute.Visible = True
				Case CConst.TypeAdminSetting.ctlIppPrinterName
					ctlSetting.ctlIppPrinterName.Visible = True
				Case CConst.TypeAdminSetting.ctlIppLocation
					ctlSetting.ctlIppLocation.Visible = True
				Case CConst.TypeAdminSetting.ctlIppInfo
					ctlSetting.ctlIppInfo.Visible = True
				Case CConst.TypeAdminSetting.ctlIppPrinterUri1
					ctlSetting.ctlIppPrinterUri1.Visible = True
				Case CConst.TypeAdminSetting.ctlIppPrinterUri2
					ctlSetting.ctlIppPrinterUri2.Visible = True
				Case CConst.TypeAdminSetting.ctlIppPrinterUri3
					ctlSetting.ctlIppPrinterUri3.Visible = True
				Case CConst.TypeAdminSetting.ctlIppPrinterUri4
					ctlSetting.ctlIppPrinterUri4.Visible = True
				Case CConst.TypeAdminSetting.ctlIppPrinterUri5
					ctlSetting.ctlIppPrinterUri5.Visible = True
				Case CConst.TypeAdminSetting.ctlIppPrinterUri6
					ctlSetting.ctlIppPrinterUri6.Visible = True
				Case CConst.TypeAdminSetting.ctlIppPrinterUri7
					ctlSetting.ctlIppPrinterUri7.Visible = True
				Case CConst.TypeAdminSetting.ctlIppPrinterUri8
					ctlSetting.ctlIppPrinterUri8.Visible = True
				Case CConst.TypeAdminSetting.ctlIppAuthSetting
					ctlSetting.ctlIppAuthSetting.Visible = True
			End Select
			ctlSetting = Nothing
		End Sub

#End Region

#Region " ＧＵＩ→オブジェクト "

		''' <summary>
		''' ＧＵＩ→オブジェクト
		''' </summary>
		''' <param name="objControl">タブコントロール(CtlNetwork)</param>
		''' <param name="objDeviceAdminSetting">装置管理設定情報</param>
		Public Shared Sub GUIToObject(ByVal objControl As System.Windows.Forms.Control, ByRef objDeviceAdminSetting As DataObjectV511s.Device.CDeviceAdminSetting)
			' All copying from controls into the data object happens in the panel's own
			' GUIToObject; this class writes none of the data object's fields. The ByRef parameter
			' is simply passed on to that method.
			GetControlType(objControl).GUIToObject(objDeviceAdminSetting)
		End Sub

#End Region

#Region " コントロール初期化 "

		''' <summary>
		''' コントロール初期化
		''' </summary>
		''' <param name="objControl">タブコントロール(CtlNetwork)</param>
		''' <param name="objParameterInfo">パラメータ情報</param>
		Public Shared Sub InitControl(ByVal objControl As System.Windows.Forms.Control, ByVal objParameterInfo As CParameterInfo)
			' Sets up all nineteen child controls in three styles, and every one gets the panel's
			' shared ToolTip1 and DoDispValueOnSpread.Yes. The eight switches take the On and Off
			' messages from objParameterInfo. The text and URI fields take a define item from
			' GetDefineItem. The authentication control takes its define and item list from
			' separate sources.
			Dim ctlSetting As GUI.MdiChild.AdminSetting.Network.MfpIppSetting = GetControlType(objControl)
			' The on/off switches get no define item here, even though GetDefineItem has cases for
			' ctlIppSetting, ctlIppAcceptingJob and the six operation switches. Those cases are
			' not called from this method.
			ctlSetting.ctlIppSetting.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, ctlSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
			ctlSetting.ctlIppAcceptingJob.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, ctlSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
			ctlSetting.ctlIppPrintJob.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, ctlSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
			ctlSetting.ctlIppJobEnable.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, ctlSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
			ctlSetting.ctlIppJobCancel.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, ctlSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
			ctlSetting.ctlIppJobAttribute.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, ctlSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
			ctlSetting.ctlIppJobOperation.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, ctlSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
			ctlSetting.ctlIppPrinterAttribute.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, ctlSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
			' Printer name, location and info are the editable fields: IsReadOnly.No with the
			' BothNumeric_Alphabet input type. Each gets its own define item from
			' DefDeviceInfoDetail_Ipp.
			ctlSetting.ctlIppPrinterName.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIppPrinterName), UserComponent.PsaInputText.ControlType.BothNumeric_Alphabet, ctlSetting.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
			ctlSetting.ctlIppLocation.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIppLocation), UserComponent.PsaInputText.ControlType.BothNumeric_Alphabet, ctlSetting.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
			ctlSetting.ctlIppInfo.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIppInfo), UserComponent.PsaInputText.ControlType.BothNumeric_Alphabet, ctlSetting.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
			' All eight URI fields are shown read-only with the Normal input type. They all share
			' the same single PrinterUri.Uri define item, so they follow one common field
			' definition.
			ctlSetting.ctlIppPrinterUri1.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIppPrinterUri1), UserComponent.PsaInputText.ControlType.Normal, ctlSetting.ToolTip1, objParameterInfo, CConst.IsReadOnly.Yes, CConst.DoDispValueOnSpread.Yes)
			ctlSetting.ctlIppPrinterUri2.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIppPrinterUri2), UserComponent.PsaInputText.ControlType.Normal, ctlSetting.ToolTip1, objParameterInfo, CConst.IsReadOnly.Yes, CConst.DoDispValueOnSpread.Yes)
			ctlSetting.ctlIppPrinterUri3.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIppPrinterUri3), UserComponent.PsaInputText.ControlType.Normal, ctlSetting.ToolTip1, objParameterInfo, CConst.IsReadOnly.Yes, CConst.DoDispValueOnSpread.Yes)
			ctlSetting.ctlIppPrinterUri4.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIppPrinterUri4), UserComponent.PsaInputText.ControlType.Normal, ctlSetting.ToolTip1, objParameterInfo, CConst.IsReadOnly.Yes, CConst.DoDispValueOnSpread.Yes)
			ctlSetting.ctlIppPrinterUri5.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIppPrinterUri5), UserComponent.PsaInputText.ControlType.Normal, ctlSetting.ToolTip1, objParameterInfo, CConst.IsReadOnly.Yes, CConst.DoDispValueOnSpread.Yes)
			ctlSetting.ctlIppPrinterUri6.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIppPrinterUri6), UserComponent.PsaInputText.ControlType.Normal, ctlSetting.ToolTip1, objParameterInfo, CConst.IsReadOnly.Yes, CConst.DoDispValueOnSpread.Yes)
			ctlSetting.ctlIppPrinterUri7.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIppPrinterUri7), UserComponent.PsaInputText.ControlType.Normal, ctlSetting.ToolTip1, objParameterInfo, CConst.IsReadOnly.Yes, CConst.DoDispValueOnSpread.Yes)
			ctlSetting.ctlIppPrinterUri8.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIppPrinterUri8), UserComponent.PsaInputText.ControlType.Normal, ctlSetting.ToolTip1, objParameterInfo, CConst.IsReadOnly.Yes, CConst.DoDispValueOnSpread.Yes)
			' The authentication control is set up directly from
			' DefDeviceInfoDetail_Ipp.IppAuthentication and the list from
			' CAdmin.GetIppAuthTypeItemList. It does not go through GetDefineItem, which has no
			' case for it.
			ctlSetting.ctlIppAuthSetting.InitControl(DefDeviceInfoDetail_Ipp.IppAuthentication, CAdmin.GetIppAuthTypeItemList, objParameterInfo, ctlSetting.ToolTip1, CConst.DoDispValueOnSpread.Yes)
			ctlSetting = Nothing
		End Sub

		''' <summary>
		''' 定義情報取得
		''' </summary>
		''' <param name="enmType">操作権限種類</param>
		''' <returns>定義情報</returns>
		Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As CDefineItem
			' Maps an item to its field definition inside DefDeviceInfoDetail_Ipp. Items that
			' appear several times on screen resolve to one shared definition rather than one
			' definition per control.
			Dim objDefine As DeviceInfoDetail.CIpp = DefDeviceInfoDetail_Ipp
			Select Case enmType
				Case CConst.TypeAdminSetting.ctlIppSetting
					Return objDefine.Enable
				Case CConst.TypeAdminSetting.ctlIppAcceptingJob
					Return objDefine.AcceptingJob
				Case CConst.TypeAdminSetting.ctlIppPrintJob
					' All six operation switches return the same OperationList.Operation.Enable
					' definition; they differ only in the operation type name that GetDefaultData
					' uses to look them up.
					Return objDefine.OperationList.Operation.Enable
				Case CConst.TypeAdminSetting.ctlIppJobEnable
					Return objDefine.OperationList.Operation.Enable
				Case CConst.TypeAdminSetting.ctlIppJobCancel
					Return objDefine.OperationList.Operation.Enable
				Case CConst.TypeAdminSetting.ctlIppJobAttribute
					Return objDefine.OperationList.Operation.Enable
				Case CConst.TypeAdminSetting.ctlIppJobOperation
					Return objDefine.OperationList.Operation.Enable
				Case CConst.TypeAdminSetting.ctlIppPrinterAttribute
					Return objDefine.OperationList.Operation.Enable
				Case CConst.TypeAdminSetting.ctlIppPrinterName
					Return objDefine.PrinterName
				Case CConst.TypeAdminSetting.ctlIppLocation
					Return objDefine.Location
				Case CConst.TypeAdminSetting.ctlIppInfo
					Return objDefine.Info
				Case CConst.TypeAdminSetting.ctlIppPrinterUri1
					' All eight URI slots return the same PrinterUriList.PrinterUri.Uri
					' definition, so for example ctlIppPrinterUri3 and ctlIppPrinterUri8 get
					' identical field rules.
					Return objDefine.PrinterUriList.PrinterUri.Uri
				Case CConst.TypeAdminSetting.ctlIppPrinterUri2
					Return objDefine.PrinterUriList.PrinterUri.Uri
				Case CConst.TypeAdminSetting.ctlIppPrinterUri3
					Return objDefine.PrinterUriList.PrinterUri.Uri
				Case CConst.TypeAdminSetting.ctlIppPrinterUri4
					Return objDefine.PrinterUriList.PrinterUri.Uri
				Case CConst.TypeAdminSetting.ctlIppPrinterUri5
					Return objDefine.PrinterUriList.PrinterUri.Uri
				Case CConst.TypeAdminSetting.ctlIppPrinterUri6
					Return objDefine.PrinterUriList.PrinterUri.Uri
				Case CConst.TypeAdminSetting.ctlIppPrinterUri7
					Return objDefine.PrinterUriList.PrinterUri.Uri
				Case CConst.TypeAdminSetting.ctlIppPrinterUri8
					Return objDefine.PrinterUriList.PrinterUri.Uri
				' ctlIppAuthSetting lands here and yields Nothing, as does any non-IPP value. This
				' is why InitControl passes the authentication definition explicitly instead of
				' calling this function.
				Case Else
					objDefine = Nothing
					Return Nothing
			End Select
		End Function

#End Region

	End Class
End Namespace
