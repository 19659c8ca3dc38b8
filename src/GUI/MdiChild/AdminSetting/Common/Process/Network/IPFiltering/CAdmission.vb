Option Strict Off
Option Explicit On
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserControl
Namespace GUI.MdiChild.AdminSetting.Common.Process.Network.IPFiltering
	''' <summary>
	''' [機能]
	'''   IPFiltering アドレスアクセス管理 コントロール処理クラス
	''' </summary>
	Public Class CAdmission

		'メソッドエリア--------------------------------------------------------------

		'コントロール別にキャストするための関数'''''''''''''''''''''''''''''''''''''''''''''''''''''''''
		Private Shared Function GetControlType(ByVal objControl As Control) As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.IPFiltering.MfpAdmissionSetting
			' This conversion runs at run time. Anything other than an MfpAdmissionSetting raises
			' InvalidCastException, and Nothing passes through, so callers fail on the first
			' member access.
			Return CType(objControl, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.IPFiltering.MfpAdmissionSetting)
		End Function

		'コントロールの現在設定を取得する関数'''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
		Public Shared Function GetDisplayData(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String
			' Returns the stored value form (GetValue) of the enable switch or one of the five
			' ranges. Any other item type gives "".
			Dim ctlAccessPermision As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.IPFiltering.MfpAdmissionSetting = GetControlType(objControl)
			' The empty string is the result for any item type that matches no case, so callers
			' get "" rather than Nothing.
			Dim rstString As String = ""

			' A new range needs a case here and in every other Select of this class, plus a
			' matching string key in GetDefaultData.
			Select Case enmType
				' Each case reads one child of the MfpAdmissionSetting: the enable switch and
				' Range1 to Range5 map one to one onto the six enmType values listed.
				Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionEnable
					rstString = ctlAccessPermision.ctlIPFilteringAdmissionEnable.GetValue
				Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange1
					rstString = ctlAccessPermision.ctlIPFilteringAdmissionRange1.GetValue
				Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange2
					rstString = ctlAccessPermision.ctlIPFilteringAdmissionRange2.GetValue
				Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange3
					rstString = ctlAccessPermision.ctlIPFilteringAdmissionRange3.GetValue
				Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange4
					rstString = ctlAccessPermision.ctlIPFilteringAdmissionRange4.GetValue
				Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange5
					rstString = ctlAccessPermision.ctlIPFilteringAdmissionRange5.GetValue
			End Select
			' This clears only this method's local reference. The control passed in by the caller
			' is untouched and still shown.
			ctlAccessPermision = Nothing
			Return rstString
		End Function

		''' <summary>
		''' This needs the same container control as GetDisplayData, not one of its child controls,
		''' because GetControlType casts the argument before the Select runs.
		''' </summary>
		Public Shared Function GetDisplayValue(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String

			' Uses the same mapping as GetDisplayData, but returns the text as shown (GetText).
			' Any other item type gives "".
			Dim ctlAccessPermision As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.IPFiltering.MfpAdmissionSetting = GetControlType(objControl)
			' As in GetDisplayData, the empty string is the result when enmType matches none of
			' the six cases.
			Dim rstString As String = ""

			Select Case enmType
				Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionEnable
					rstString = ctlAccessPermision.ctlIPFilteringAdmissionEnable.GetText
				Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange1
					rstString = ctlAccessPermision.ctlIPFilteringAdmissionRange1.GetText
				Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange2
					rstString = ctlAccessPermision.ctlIPFilteringAdmissionRange2.GetText
				Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange3
					rstString = ctlAccessPermision.ctlIPFilteringAdmissionRange3.GetText
				Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange4
					rstString = ctlAccessPermision.ctlIPFilteringAdmissionRange4.GetText
				Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange5
					rstString = ctlAccessPermision.ctlIPFilteringAdmissionRange5.GetText
			End Select
			ctlAccessPermision = Nothing
			Return rstString
		End Function
		'コントロール取得
		Public Shared Function GetControl(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As Control
			' The cast happens before the Select. A wrong control type therefore raises
			' InvalidCastException even when enmType would have led to the Case Else and Nothing.
			Dim ctlAccessPermision As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.IPFiltering.MfpAdmissionSetting = GetControlType(objControl)

			' Item types other than the enable switch and the five ranges return Nothing.
			Select Case enmType
				' Each case returns the child control itself, so a caller can change its
				' properties directly. VisibleTargetPanel does that for Visible.
				Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionEnable
					Return ctlAccessPermision.ctlIPFilteringAdmissionEnable
				Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange1
					Return ctlAccessPermision.ctlIPFilteringAdmissionRange1
				Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange2
					Return ctlAccessPermision.ctlIPFilteringAdmissionRange2
				Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange3
					Return ctlAccessPermision.ctlIPFilteringAdmissionRange3
				Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange4
					Return ctlAccessPermision.ctlIPFilteringAdmissionRange4
				Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange5
					Return ctlAccessPermision.ctlIPFilteringAdmissionRange5
				' Callers must check for Nothing before using the result. An item type outside the
				' six listed here has no control in this container.
				Case Else
					ctlAccessPermision = Nothing
					Return Nothing
			End Select
		End Function

		'コントロールの機器初期設定を取得する関数'''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
		Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceAdminSetting, _
			ByVal enmType As CConst.TypeAdminSetting, _
			ByVal objControl As Control) As String

			' Unless one of the six cases below matches, the method returns this empty string.
			Dim rstString As String = ""
			' This skips GetControlType. Option Strict Off allows the implicit narrowing, which
			' still raises InvalidCastException at run time for any other control type.
			Dim ctlAccessPermission As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.IPFiltering.MfpAdmissionSetting = objControl
			' Defaults are read from the original device settings, not from the screen.
			Dim objAdmissionItem As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CAdmission = objOriginalDeviceAdminSetting.NetworkSetting.IPFiltering.Admission

			' Only the ranges go through a control. Their default string is built by the matching
			' range control from the stored start and end address, while the enable default is
			' IsEnable turned into text directly.
			Select Case enmType
				' The switch control is not consulted for the enable default, so its text is
				' whatever ToString gives for IsEnable.
				Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionEnable
					'アクセス制限の有効/無効
					rstString = objAdmissionItem.IsEnable.ToString

				' The stored items are looked up by a string key equal to the range number. Range1
				' reads item "1", and GetItemByIndex is called twice, once for StartAddress and
				' once for EndAddress.
				Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange1
					'アクセス制限設定１
					rstString = ctlAccessPermission.ctlIPFilteringAdmissionRange1.CreateValueList(objAdmissionItem.GetItemByIndex("1").StartAddress, _
																								  objAdmissionItem.GetItemByIndex("1").EndAddress)
				' Range2 uses key "2" and its own control's CreateValueList, so each range's
				' default is formatted by the control that will show it.
				Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange2
					'アクセス制限設定２
					rstString = ctlAccessPermission.ctlIPFilteringAdmissionRange2.CreateValueList(objAdmissionItem.GetItemByIndex("2").StartAddress, _
																								  objAdmissionItem.GetItemByIndex("2").EndAddress)
				' Range3 reads item "3", following the same pattern as the other ranges.
				Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange3
					'アクセス制限設定3
					rstString = ctlAccessPermission.ctlIPFilteringAdmissionRange3.CreateValueList(objAdmissionItem.GetItemByIndex("3").StartAddress, _
																								  objAdmissionItem.GetItemByIndex("3").EndAddress)
				' Range4 reads item "4".
				Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange4
					'アクセス制限設定4
					rstString = ctlAccessPermission.ctlIPFilteringAdmissionRange4.CreateValueList(objAdmissionItem.GetItemByIndex("4").StartAddress, _
																								  objAdmissionItem.GetItemByIndex("4").EndAddress)
				' Range5 reads item "5". The keys "1" to "5" must exist in the Admission item list
				' for these lookups to return an item whose addresses can be read.
				Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange5
					'アクセス制限設定5
					rstString = ctlAccessPermission.ctlIPFilteringAdmissionRange5.CreateValueList(objAdmissionItem.GetItemByIndex("5").StartAddress, _
																								  objAdmissionItem.GetItemByIndex("5").EndAddress)
			End Select

			'オブジェクト廃棄
			objAdmissionItem = Nothing

			' ctlAccessPermission is still assigned here. Only the admission item reference was
			' cleared above.
			Return rstString
		End Function
		'指定コントロールの表示
		Public Shared Sub VisibleTargetPanel(ByVal objControl As Control, _
											 ByVal enmType As CConst.TypeAdminSetting)

			' The container is cast before the Select, so a wrong control type fails here for
			' every item type, including ones the Select would ignore.
			Dim ctlAccessPermision As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.IPFiltering.MfpAdmissionSetting = GetControlType(objControl)
			' Only shows the chosen control and never hides the others.
			Select Case enmType
				' In Windows Forms, setting Visible to True on a child shows it only while its
				' container and parents are visible as well.
				Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionEnable
					ctlAccessPermision.ctlIPFilteringAdmissionEnable.Visible = True
				Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange1
					ctlAccessPermision.ctlIPFilteringAdmissionRange1.Visible = True
				Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange2
					ctlAccessPermision.ctlIPFilteringAdmissionRange2.Visible = True
				Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange3
					ctlAccessPermision.ctlIPFilteringAdmissionRange3.Visible = True
				Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange4
					ctlAccessPermision.ctlIPFilteringAdmissionRange4.Visible = True
				Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange5
					ctlAccessPermision.ctlIPFilteringAdmissionRange5.Visible = True
			End Select
			' An item type outside the six cases leaves every child's visibility as it was.
			ctlAccessPermision = Nothing
		End Sub
		'GUI->Object
		Public Shared Sub GUIToObject(ByVal objControl As Control, _
									  ByRef objDeviceAdminSetting As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceAdminSetting)
			' The control itself writes the enable switch and all five ranges into the device
			' settings; this class only forwards the call.
			GetControlType(objControl).GUIToObject(objDeviceAdminSetting)
		End Sub

		''' <summary>
		''' [機能]
		'''   コントロール項目コントロール初期化処理
		''' </summary>
		''' <param name="objControl">コントロールオブジェクト（アクセス制限）</param>
		Public Shared Sub InitControl(ByVal objControl As Control, ByVal objParameterInfo As CParameterInfo)

			' Every child is set up with the container's shared ToolTip1 and the same
			' objParameterInfo. The switch takes its on and off texts from objParameterInfo, while
			' each range takes a start and an end definition from GetDefineItem.
			Dim ctlAccessPermission As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.IPFiltering.MfpAdmissionSetting = GetControlType(objControl)

			'アクセス制限の有効/無効
			ctlAccessPermission.ctlIPFilteringAdmissionEnable.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, ctlAccessPermission.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)

			'アクセス制限設定1
			ctlAccessPermission.ctlIPFilteringAdmissionRange1.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange1, True), _
																		  GetDefineItem(CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange1, False), _
																		  DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText.ControlType.NumericAndPeriod, _
																		  ctlAccessPermission.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
			'アクセス制限設定2
			ctlAccessPermission.ctlIPFilteringAdmissionRange2.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange2, True), _
																		  GetDefineItem(CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange2, False), _
																		  DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText.ControlType.NumericAndPeriod, _
																		  ctlAccessPermission.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)

			'アクセス制限設定3
			ctlAccessPermission.ctlIPFilteringAdmissionRange3.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange3, True), _
																		  GetDefineItem(CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange3, False), _
																		  DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText.ControlType.NumericAndPeriod, _
																		  ctlAccessPermission.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)

			'アクセス制限設定4
			ctlAccessPermission.ctlIPFilteringAdmissionRange4.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange4, True), _
																		  GetDefineItem(CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange4, False), _
																		  DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText.ControlType.NumericAndPeriod, _
																		  ctlAccessPermission.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)

			'アクセス制限設定5
			ctlAccessPermission.ctlIPFilteringAdmissionRange5.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange5, True), _
																		  GetDefineItem(CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange5, False), _
																		  DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText.ControlType.NumericAndPeriod, _
																		  ctlAccessPermission.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
			' The six children have now been initialised. Clearing the local does not affect the
			' container the caller passed in.
			ctlAccessPermission = Nothing
		End Sub

		'MDBコントロールへ渡すオブジェクト取得関数'''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
		Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting, Optional ByVal blnFrom As Boolean = True) As CDefineItem
			' blnFrom defaults to True, so a range lookup without it gets the start address
			' definition.
			Dim objInfo As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DeviceInfoDetail.Parameter.Filtering.CAddressFilter = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Validater.DefDeviceInfoDetail_Filtering.Admission
			' Item types not listed, including any range beyond the fifth, leave the Select and
			' return Nothing.
			Select Case enmType
				' The enable definition is returned whatever blnFrom is, because only the range
				' cases look at it.
				Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionEnable
					Return objInfo.Enable
				' Five values share one branch. For example, Range3 with blnFrom False returns the
				' same EndAddress definition object as Range1 with blnFrom False.
				Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange1, CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange2, CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange3, _
				CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange4, CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange5
					' All five ranges share one start definition and one end definition, so a
					' limit set there applies to every range alike.
					If blnFrom Then
						' InitControl passes True for this start definition as the first argument
						' of each range control's InitControl.
						Return objInfo.AddressRangeList.AddressRange.StartAddress
					Else
						' InitControl passes False for this end definition as the second argument.
						' Every call in this class passes blnFrom explicitly, so the default of
						' True is never relied on here.
						Return objInfo.AddressRangeList.AddressRange.EndAddress
					End If
			End Select
			' The matched cases return before this point, so objInfo is only cleared on the
			' fall-through path.
			objInfo = Nothing
			' Nothing is returned here for unmatched item types. A caller that forwards it into
			' InitControl hands that control a missing definition.
			Return Nothing
		End Function

	End Class
End Namespace
