' Checks a working-day setting for one year and month against its definition and records each
' failed field in the shared Validater.ErrorLists through setErrorItem with a WORKING_DAY_SETTING
' code. The list is cleared on entry and its count decides the Boolean result, so the errors stay
' available to the caller until the next validation.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant.Fixed

Namespace Define.Valid.DevicePermanentSetting
	Public Class WorkingDayInf
		Inherits Valid.Check.CommonCheck

		Public Shared Function Valids(ByVal objCheckObject As DataObjectV511s.Device.AdminSetting.Permanent.CWorkingDaySetting, ByVal objDefObject As Objects.DevicePermanentSetting.CWorkingDayInf) As Boolean
			Validater.ErrorLists.Clear()
			Dim objSub As DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CWorkingDay
			Dim i As Integer
			With objCheckObject
				'Year
				If Not Check.CommonCheck.chkDefineItem(.Year, objDefObject.Year) Then
					Check.CommonCheck.setErrorItem(WORKING_DAY_SETTING.Year)
				End If
				'Month
				If Not Check.CommonCheck.chkDefineItem(.Month, objDefObject.Month) Then
					Check.CommonCheck.setErrorItem(WORKING_DAY_SETTING.Month)
				End If
				'WorkingDaySettingList Size
				If .WorkingDaySettingList Is Nothing Then
					' A missing list counts as size "0" against the defined ArraySize.
					If Not Check.CommonCheck.chkDefineItem("0", objDefObject.WorkingDaySettingList.ArraySize) Then
						Check.CommonCheck.setErrorItem(WORKING_DAY_SETTING.WorkingDaySettingList_ArraySize)
					End If
				Else
					' Per-day entries are checked only when the list count matches the defined
					' size; otherwise only the size error is recorded.
					If Not Check.CommonCheck.chkDefineItem(.WorkingDaySettingList.Count.ToString, objDefObject.WorkingDaySettingList.ArraySize) Then
						Check.CommonCheck.setErrorItem(WORKING_DAY_SETTING.WorkingDaySettingList_ArraySize)
					Else
						For i = 0 To .WorkingDaySettingList.Count - 1 Step 1
							objSub = .WorkingDaySettingList(i)
							'Day
							If Not Check.CommonCheck.chkDefineItem(objSub.Day, objDefObject.WorkingDaySettingList.WorkingDay.Day) Then
								' The entry index is stored before recording so the error points
								' to the failing day.
								Validater.ErrorArrayPoint = i
								Check.CommonCheck.setErrorItem(WORKING_DAY_SETTING.WorkingDaySettingList_WorkingDay_Day)
							End If
							'Enable
							If Not Check.CommonCheck.chkDefineItem(objSub.Enable, objDefObject.WorkingDaySettingList.WorkingDay.Enable) Then
								Validater.ErrorArrayPoint = i
								Check.CommonCheck.setErrorItem(WORKING_DAY_SETTING.WorkingDaySettingList_WorkingDay_Enable)
							End If
						Next i
					End If
				End If
			End With
			If Validater.ErrorLists.Count > 0 Then
				Return False
			End If
			Return True
		End Function

	End Class
End Namespace
