' Translates a CConst.TypeAdminSetting value into work on one of four child controls of the
' MfpWebServiceSetting panel: SSL enable, friendly name, service publication and certificate
' verification strength. Every Shared method casts the passed Control to that panel with
' GetControlType, then dispatches on the enum. GetDisplayData and GetDisplayValue read the current
' state of a child, while GetDefaultData reads the device's stored web service settings for the
' same items. InitControl configures the four children with define items from GetDefineItem and
' the panel's shared ToolTip1. No state is kept between calls.
Option Strict Off
Option Explicit On
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines
Namespace GUI.MdiChild.AdminSetting.Common.Process.Network
	''' <summary>
	''' [機能]
	'''   WebService コントロール処理クラス
	''' </summary>
	Public Class CWebServiceSetting

		'メソッドエリア--------------------------------------------------------------

		'コントロール別にキャストするための関数'''''''''''''''''''''''''''''''''''''''''''''''''''''''''
		Private Shared Function GetControlType(ByVal objControl As Control) As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpWebServiceSetting
			' CType throws InvalidCastException when the control is not an MfpWebServiceSetting,
			' so every public method fails at this cast for a wrong panel. A Nothing control
			' passes through and fails later, on the first member access.
			Return CType(objControl, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpWebServiceSetting)
		End Function

		'コントロールの現在設定を取得する関数'''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
		Public Shared Function GetDisplayData(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String
			Dim ctlService As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpWebServiceSetting = GetControlType(objControl)
			' Stays empty for any enum value outside the four handled items, for example
			' ctlWebServiceChain.
			Dim rstString As String = ""

			Select Case enmType
				Case CConst.TypeAdminSetting.ctlWebServiceEnableSsl
					' Reads GetValue, whereas GetDisplayValue reads GetText from the same four
					' children.
					rstString = ctlService.ctlWebServiceEnableSsl.GetValue
				Case CConst.TypeAdminSetting.ctlWebServiceFriendlyName
					rstString = ctlService.ctlWebServiceFriendlyName.GetValue
				Case CConst.TypeAdminSetting.ctlWebServicePublicationService
					rstString = ctlService.ctlWebServicePublicationService.GetValue
				Case CConst.TypeAdminSetting.ctlWebServiceCheckCertificate
					rstString = ctlService.ctlWebServiceCheckCertificate.GetValue
			End Select
			' Clears only the local reference; the panel and its children are untouched.
			ctlService = Nothing
			Return rstString
		End Function

		''' <summary>
		''' Same dispatch as GetDisplayData, but it returns each child's GetText and gives "" for
		''' unhandled types.
		''' </summary>
		Public Shared Function GetDisplayValue(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String

			Dim ctlService As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpWebServiceSetting = GetControlType(objControl)
			Dim rstString As String = ""

			Select Case enmType
				Case CConst.TypeAdminSetting.ctlWebServiceEnableSsl
					rstString = ctlService.ctlWebServiceEnableSsl.GetText
				Case CConst.TypeAdminSetting.ctlWebServiceFriendlyName
					rstString = ctlService.ctlWebServiceFriendlyName.GetText
				Case CConst.TypeAdminSetting.ctlWebServicePublicationService
					rstString = ctlService.ctlWebServicePublicationService.GetText
				Case CConst.TypeAdminSetting.ctlWebServiceCheckCertificate
					rstString = ctlService.ctlWebServiceCheckCertificate.GetText
			End Select
			ctlService = Nothing
			Return rstString
		End Function
		'コントロール取得
		Public Shared Function GetControl(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As Control
			' Returns the child control itself, so callers can act on it directly.
			Dim ctlService As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpWebServiceSetting = GetControlType(objControl)

			Select Case enmType
				Case CConst.TypeAdminSetting.ctlWebServiceEnableSsl
					Return ctlService.ctlWebServiceEnableSsl
				Case CConst.TypeAdminSetting.ctlWebServiceFriendlyName
					Return ctlService.ctlWebServiceFriendlyName
				Case CConst.TypeAdminSetting.ctlWebServicePublicationService
					Return ctlService.ctlWebServicePublicationService
				Case CConst.TypeAdminSetting.ctlWebServiceCheckCertificate
					Return ctlService.ctlWebServiceCheckCertificate
				Case Else
					' Sub-item types such as ctlWebServiceExpirationDate have no control of their
					' own here, so callers get Nothing and must check for it.
					ctlService = Nothing
					Return Nothing
			End Select
		End Function

		'コントロールの機器初期設定を取得する関数'''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
		Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceAdminSetting, _
			ByVal enmType As CConst.TypeAdminSetting, _
			ByVal objControl As Control) As String

			Dim rstString As String = ""
			' Dereferences NetworkSetting.WebService.WebService before the Select, so a Nothing
			' anywhere in that chain throws even for enum values that would return "".
			Dim objAdmissionItem As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CWebService = objOriginalDeviceAdminSetting.NetworkSetting.WebService.WebService

			Select Case enmType
				Case CConst.TypeAdminSetting.ctlWebServiceEnableSsl
					'SSL の有効/無効
					rstString = CType(objAdmissionItem.IsEnableSsl, String)

				Case CConst.TypeAdminSetting.ctlWebServiceFriendlyName
					'Webサイト名
					rstString = objAdmissionItem.FriendlyName

				Case CConst.TypeAdminSetting.ctlWebServicePublicationService
					'サービス公開
					rstString = CType(objAdmissionItem.IsPublicationService, String)

				' Only this branch uses objControl. The child's CreateValueList packs the four
				' stored verification flags into one value, passed in the same order as the four
				' define items in InitControl: expiration date, key directions, chain, lapse
				' confirmation.
				Case CConst.TypeAdminSetting.ctlWebServiceCheckCertificate
					'証明書検証強度
					rstString = GetControlType(objControl).ctlWebServiceCheckCertificate.CreateValueList(objAdmissionItem.VerificationStrength.IsExpirationDate, _
																		  objAdmissionItem.VerificationStrength.IsKeyDirections, _
																		  objAdmissionItem.VerificationStrength.IsChain, _
																		  objAdmissionItem.VerificationStrength.IsLapseConfirmation)
			End Select

			'オブジェクト廃棄
			objAdmissionItem = Nothing

			' Returns "" when enmType matches none of the four items.
			Return rstString
		End Function
		'指定コントロールの表示
		Public Shared Sub VisibleTargetPanel(ByVal objControl As Control, _
											 ByVal enmType As CConst.TypeAdminSetting)

			' Only ever sets Visible to True for the chosen child. Hiding the other children is
			' left to the caller.
			Dim ctlService As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpWebServiceSetting = GetControlType(objControl)
			Select Case enmType
				Case CConst.TypeAdminSetting.ctlWebServiceEnableSsl
					ctlService.ctlWebServiceEnableSsl.Visible = True
				Case CConst.TypeAdminSetting.ctlWebServiceFriendlyName
					ctlService.ctlWebServiceFriendlyName.Visible = True
				Case CConst.TypeAdminSetting.ctlWebServicePublicationService
					ctlService.ctlWebServicePublicationService.Visible = True
				Case CConst.TypeAdminSetting.ctlWebServiceCheckCertificate
					ctlService.ctlWebServiceCheckCertificate.Visible = True
			End Select
			ctlService = Nothing
		End Sub
		'GUI->Object
		Public Shared Sub GUIToObject(ByVal objControl As Control, _
									  ByRef objDeviceAdminSetting As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceAdminSetting)
			' Copying the GUI values into the settings object is left entirely to the panel's own
			' GUIToObject. The settings object is passed on ByRef.
			GetControlType(objControl).GUIToObject(objDeviceAdminSetting)
		End Sub

		''' <summary>
		''' [機能]
		'''   コントロール項目コントロール初期化処理
		''' </summary>
		''' <param name="objControl">コントロールオブジェクト（WebService）</param>
		Public Shared Sub InitControl(ByVal objControl As Control, ByVal objParameterInfo As CParameterInfo)

			' The two switch-style items take different message pairs from objParameterInfo: SSL
			' uses ManageOnMessage/ManageOffMessage, while service publication uses
			' OnMessage/OffMessage. The friendly name accepts alphanumeric symbols and is not
			' read-only. All four children display their value on the spread.
			Dim ctlService As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpWebServiceSetting = GetControlType(objControl)

			'SSL の有効/無効
			ctlService.ctlWebServiceEnableSsl.InitControl(objParameterInfo.ManageOnMessage, objParameterInfo.ManageOffMessage, ctlService.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)

			'Webサイト名
			ctlService.ctlWebServiceFriendlyName.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlWebServiceFriendlyName), _
															 CInt(DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText.ControlType.AlphaNumericSymbols), _
															 ctlService.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
			'サービス公開
			ctlService.ctlWebServicePublicationService.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, ctlService.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)

			'SSL検証強度
			ctlService.ctlWebServiceCheckCertificate.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlWebServiceExpirationDate), _
																 GetDefineItem(CConst.TypeAdminSetting.ctlWebServiceKeyDirections), _
																 GetDefineItem(CConst.TypeAdminSetting.ctlWebServiceChain), _
																 GetDefineItem(CConst.TypeAdminSetting.ctlWebServiceLapseConfirmation), _
																 ctlService.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
			' Drops only the local reference after all four children are initialised.
			ctlService = Nothing
		End Sub

		'MDBコントロールへ渡すオブジェクト取得関数'''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
		Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As CDefineItem
			' All define items come from the single DefDeviceInfoDetail_WebService.WebService
			' object. The composite certificate item is served through its four sub-item types.
			Dim objInfo As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DeviceInfoDetail.Parameter.WebService.CWebService = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Validater.DefDeviceInfoDetail_WebService.WebService
			Select Case enmType
				Case CConst.TypeAdminSetting.ctlWebServiceEnableSsl
					Return objInfo.EnableSsl
				Case CConst.TypeAdminSetting.ctlWebServiceFriendlyName
					Return objInfo.FriendlyName
				Case CConst.TypeAdminSetting.ctlWebServicePublicationService
					Return objInfo.PublicationService
				' This case has an empty body and VB does not fall through, so
				' ctlWebServiceCheckCertificate leaves the Select and returns Nothing. InitControl
				' therefore requests the four sub-items instead.
				Case CConst.TypeAdminSetting.ctlWebServiceCheckCertificate
				Case CConst.TypeAdminSetting.ctlWebServiceExpirationDate
					Return objInfo.VerificationStrength.ExpirationDate
				Case CConst.TypeAdminSetting.ctlWebServiceKeyDirections
					Return objInfo.VerificationStrength.KeyDirections
				Case CConst.TypeAdminSetting.ctlWebServiceChain
					Return objInfo.VerificationStrength.Chain
				Case CConst.TypeAdminSetting.ctlWebServiceLapseConfirmation
					Return objInfo.VerificationStrength.LapseConfirmation
			End Select
			objInfo = Nothing
			' Reached for the certificate case and for any unlisted type, so callers get Nothing
			' rather than a define item.
			Return Nothing
		End Function

	End Class
End Namespace
