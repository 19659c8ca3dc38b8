' Checks a weekly timer setting against its definition object field by field and collects failures
' in the shared Validater.ErrorLists, which Valids empties first and reads at the end to produce
' its result. Each field goes through CommonCheck.chkDefineItem with the matching definition
' entry. Each failure is recorded through setErrorItem with a WEEKLY_TIMER code. List entries also
' set Validater.ErrorArrayPoint to their index before recording, so an error can be tied to one
' entry. Besides the per-field checks, it cross-checks the lunch on and off times.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant.Fixed

Namespace Define.Valid.DevicePermanentSetting
	Public Class WeeklyTimer
		Inherits Valid.Check.CommonCheck

		Public Shared Function Valids(ByVal objCheckObject As DataObjectV511s.Device.AdminSetting.Permanent.CWeeklyTimer, ByVal objDefObject As Objects.DevicePermanentSetting.CWeeklyTimer) As Boolean
			' Clearing first keeps errors from an earlier Valids call on the shared list from
			' making this call fail, so a caller must read the list before the next validation.
			Validater.ErrorLists.Clear()
			Dim objSub As DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CWeeklyTimerSetting
			Dim strOnTime As String
			Dim strOffTime As String
			Dim i As Integer
			Dim iSIze As Integer
			With objCheckObject
				'WeeklyTimer 有効標記
				If Not Check.CommonCheck.chkDefineItem(.Enable, objDefObject.Enable) Then
					Check.CommonCheck.setErrorItem(WEEKLY_TIMER.Enable)
				End If
				'WeeklyTimerSetting List
				If .WeeklyTimerSettingList Is Nothing Then
					' A missing list is treated as size zero, so it passes only if the defined
					' ArraySize accepts "0".
					If Not Check.CommonCheck.chkDefineItem("0", objDefObject.WeeklyTimerSettingList.ArraySize) Then
						Check.CommonCheck.setErrorItem(WEEKLY_TIMER.WeeklyTimerSettingList_ArraySize)
					End If
				Else
					iSIze = .WeeklyTimerSettingList.Count
					' Entries are checked only when the count matches the defined size; on a
					' mismatch only the size error is recorded.
					If Not Check.CommonCheck.chkDefineItem(iSIze.ToString, objDefObject.WeeklyTimerSettingList.ArraySize) Then
						Check.CommonCheck.setErrorItem(WEEKLY_TIMER.WeeklyTimerSettingList_ArraySize)
					Else
						For i = 0 To .WeeklyTimerSettingList.Count - 1 Step 1
							objSub = .WeeklyTimerSettingList(i)
							'Enable
							If Not Check.CommonCheck.chkDefineItem(objSub.Enable, objDefObject.WeeklyTimerSettingList.WeeklyTimerSetting.Enable) Then
								' ErrorArrayPoint is set before setErrorItem so the recorded error
								' carries the index of the failing entry.
								Validater.ErrorArrayPoint = i
								Check.CommonCheck.setErrorItem(WEEKLY_TIMER.WeeklyTimerSettingList_WeeklyTimerSetting_Enable)
							End If
							'Week
							If Not Check.CommonCheck.chkDefineItem(objSub.Week, objDefObject.WeeklyTimerSettingList.WeeklyTimerSetting.Week) Then
								Validater.ErrorArrayPoint = i
								Check.CommonCheck.setErrorItem(WEEKLY_TIMER.WeeklyTimerSettingList_WeeklyTimerSetting_Week)
							End If
							'OnTime Hour
							If Not Check.CommonCheck.chkDefineItem(objSub.OnTime.Hour, objDefObject.WeeklyTimerSettingList.WeeklyTimerSetting.OnTime.Hour) Then
								Validater.ErrorArrayPoint = i
								Check.CommonCheck.setErrorItem(WEEKLY_TIMER.WeeklyTimerSettingList_WeeklyTimerSetting_OnTime_Hour)
							End If
							'OnTime Minute
							If Not Check.CommonCheck.chkDefineItem(objSub.OnTime.Minute, objDefObject.WeeklyTimerSettingList.WeeklyTimerSetting.OnTime.Minute) Then
								Validater.ErrorArrayPoint = i
								Check.CommonCheck.setErrorItem(WEEKLY_TIMER.WeeklyTimerSettingList_WeeklyTimerSetting_OnTime_Minute)
							End If
							'OffTime Hour
							If Not Check.CommonCheck.chkDefineItem(objSub.OffTime.Hour, objDefObject.WeeklyTimerSettingList.WeeklyTimerSetting.OffTime.Hour) Then
								Validater.ErrorArrayPoint = i
								Check.CommonCheck.setErrorItem(WEEKLY_TIMER.WeeklyTimerSettingList_WeeklyTimerSetting_OffTime_Hour)
							End If
							'OffTime Minute
							If Not Check.CommonCheck.chkDefineItem(objSub.OffTime.Minute, objDefObject.WeeklyTimerSettingList.WeeklyTimerSetting.OffTime.Minute) Then
								Validater.ErrorArrayPoint = i
								Check.CommonCheck.setErrorItem(WEEKLY_TIMER.WeeklyTimerSettingList_WeeklyTimerSetting_OffTime_Minute)
							End If
						Next i
					End If
				End If
				'LunchTime
				With .LunchTime
					'LunchTime Enable
					If Not Check.CommonCheck.chkDefineItem(.Enable, objDefObject.LunchTime.Enable) Then
						Check.CommonCheck.setErrorItem(WEEKLY_TIMER.LunchTime_Enable)
					End If
					'LunchTime OnTime Hour
					With .OnTime
						If Not Check.CommonCheck.chkDefineItem(.Hour, objDefObject.LunchTime.OnTime.Hour) Then
							Check.CommonCheck.setErrorItem(WEEKLY_TIMER.LunchTime_OnTime_Hour)
						End If
						'LunchTime OnTime Minute
						If Not Check.CommonCheck.chkDefineItem(.Minute, objDefObject.LunchTime.OnTime.Minute) Then
							Check.CommonCheck.setErrorItem(WEEKLY_TIMER.LunchTime_OnTime_Minute)
						End If
					End With
					'LunchTime OffTime Hour
					With .OffTime
						If Not Check.CommonCheck.chkDefineItem(.Hour, objDefObject.LunchTime.OffTime.Hour) Then
							Check.CommonCheck.setErrorItem(WEEKLY_TIMER.LunchTime_OffTime_Hour)
						End If
						'LunchTime OffTime Minute
						If Not Check.CommonCheck.chkDefineItem(.Minute, objDefObject.LunchTime.OffTime.Minute) Then
							Check.CommonCheck.setErrorItem(WEEKLY_TIMER.LunchTime_OffTime_Minute)
						End If
					End With
					'LunchTimeが無効の場合,チェックしない
					If (objCheckObject.IsEnable) AndAlso (objCheckObject.LunchTime.IsEnable) Then
						' Runs only when both the timer and lunch time are enabled. Hour and
						' minute are left-padded to two digits and joined, so 9 and 30 become
						' "0930", which makes string order follow time order as long as each part
						' has at most two digits.
						strOnTime = .OnTime.Hour.PadLeft(2, "0"c) _
									& .OnTime.Minute.PadLeft(2, "0"c)
						strOffTime = .OffTime.Hour.PadLeft(2, "0"c) _
									& .OffTime.Minute.PadLeft(2, "0"c)
						'OnTime<OffTimeの場合,エラー
						If String.Compare(strOnTime, strOffTime) < 0 Then
							' An on time earlier than the off time, for example "1200" against
							' "1300", compares below zero and is reported under the on-time hour
							' code; equal times pass.
							Check.CommonCheck.setErrorItem(WEEKLY_TIMER.LunchTime_OnTime_Hour)
						End If
					End If
				End With
				'OverTime
				With .OverTime
					'OverTime Enable
					If Not Check.CommonCheck.chkDefineItem(.Enable, objDefObject.OverTime.Enable) Then
						Check.CommonCheck.setErrorItem(WEEKLY_TIMER.OverTime_Enable)
					End If
					'OverTime Password
					If (.IsPasswordEnable) AndAlso (Not Check.CommonCheck.chkDefineItem(.Password, objDefObject.OverTime.Password)) Then
						' The password is checked only when IsPasswordEnable is true, so a
						' password that fails its definition is not reported while it is disabled.
						Check.CommonCheck.setErrorItem(WEEKLY_TIMER.OverTime_Password)
					End If
				End With
			End With
			' The result depends only on whether any check added an entry to the shared error list
			' during this call.
			If Validater.ErrorLists.Count > 0 Then
				Return False
			End If
			Return True
		End Function

	End Class
End Namespace
