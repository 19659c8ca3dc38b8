' Static helpers that the group-destination screens call to validate, count, display and delete
' group abbreviated-dial entries, and to keep data linked to a group in step with it. Deletion
' flows outward: RemoveAbbrData strips deleted member numbers from each group and empties a group
' left with none, then clears its TSI links through RemoveTsiGroupAbbr and its program keys
' through CProgramKey.RemoveGroupAbbrData. Groups are matched to other settings by their
' GroupAbbrNo string, or after integer conversion in the number lookups. Edit state lives in each
' group's EditFlag, which these methods set to Edit, Delete or None depending on whether the group
' was added in this session.
Imports System.Collections.Generic
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.MainControl.CListView
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.SubForm
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI

Namespace Utility
	Public Class CGroupAbbr
		''' <summary>
		''' Subitem indexes passed to each CListColumn in CreateListColumns; they run 0 to 3 in the
		''' order the columns are added.
		''' </summary>
		Public Const SUBITEM_EDIT_MODE As Integer = 0
		Public Const SUBITEM_NUMBER As Integer = 1
		Public Const SUBITEM_NAME As Integer = 2
		Public Const SUBITEM_ADDRESS As Integer = 3

		''' <summary>
		''' Runs the shared Validater on one group. On failure, strErrorResource gets the resource
		''' key that CValidateError builds from the validator's last error status and format
		''' pattern. The ByRef string is reset first, so a caller reusing it never sees a key left
		''' over from an earlier call.
		''' </summary>
		Public Shared Function Validator(ByVal objGroupAbbr As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CGroupAbbr, ByRef strErrorResource As String) As Boolean
			strErrorResource = ""
			If Not (DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Validater.Execute(objGroupAbbr)) Then
				strErrorResource = CValidateError.ToResource(DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Validater.ErrorStatus, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Validater.ErrorFormatPatternValue)
				Return False
			End If

			Return True
		End Function

		''' <summary>
		''' The registered groups (IsEntry, as the list shows them: read from the device, added or
		''' edited) count as entries, every other slot as empty; those in error also count in intErrorCount.
		''' Example: 10 groups with 6 registered give 6 entries and 4 empty.
		''' </summary>
		Public Shared Sub DataCount(ByVal objGroupAbbrCollection As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CGroupAbbrCollection, ByRef intEntryCount As Integer, ByRef intEmptyCount As Integer, ByRef intErrorCount As Integer)
			intEntryCount = 0
			intEmptyCount = 0
			intErrorCount = 0

			Dim objGroupAbbr As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CGroupAbbr

			For Each objGroupAbbr In objGroupAbbrCollection
				If objGroupAbbr.IsEntry Then
					intEntryCount = intEntryCount + 1
				End If
				' Errors are counted apart from IsEntry, so one slot can add to both entries and
				' errors. An unregistered slot in error adds to errors here and to empty below.
				If objGroupAbbr.IsError Then
					intErrorCount = intErrorCount + 1
				End If
			Next

			' Empty is derived from the total rather than counted, so any slot without a
			' registered group lands here.
			intEmptyCount = objGroupAbbrCollection.Count - intEntryCount
		End Sub

		Public Shared Function IsEdited(ByVal objGroupAbbrCollection As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CGroupAbbrCollection) As Boolean
			Return objGroupAbbrCollection.IsEdited()
		End Function

		Public Shared Function IsError(ByVal objGroupAbbrCollection As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CGroupAbbrCollection) As Boolean
			Return objGroupAbbrCollection.IsError()
		End Function

		''' <summary>
		''' Takes the numbers in deleteAbbrNoList out of every group's member list. A changed group
		''' becomes Edit if members remain; otherwise it is reset with SetDefault and its program
		''' keys are cleared. An emptied group that was added this session goes back to None, and
		''' any other becomes Delete and loses its group TSI links. Example: members {3,5} with {5}
		''' deleted leave {3} and give Edit, while {3,5} deleted gives an empty group. An exception
		''' ends the pass silently, and groups already processed stay changed.
		''' </summary>
		Public Shared Sub RemoveAbbrData(ByVal objGroupAbbrCollection As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CGroupAbbrCollection, ByVal deleteAbbrNoList As ArrayList, ByVal objProgramKeyCollection As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKeyCollection, ByVal TsiList As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CTsi)
			Try
				Dim objGroupAbbr As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CGroupAbbr
				Dim blnCanDel As Boolean
				Dim iCountOld As Integer

				For Each objGroupAbbr In objGroupAbbrCollection
					blnCanDel = False
					' Groups with no members are skipped, so nothing is marked for them.
					If Not objGroupAbbr.AbbrNoList Is Nothing AndAlso objGroupAbbr.AbbrNoList.Count > 0 Then
						iCountOld = objGroupAbbr.AbbrNoList.Count
						Dim delNo As String
						For Each delNo In deleteAbbrNoList
							If objGroupAbbr.AbbrNoList.Contains(delNo) = True Then
								objGroupAbbr.AbbrNoList.Remove(delNo)
							End If
						Next
						' Comparing the count before and after shows whether anything was removed;
						' listed numbers that are not members leave the group untouched.
						If objGroupAbbr.AbbrNoList.Count <> iCountOld Then
							blnCanDel = True
						End If
					End If

					If blnCanDel Then
						With objGroupAbbr
							If .AbbrNoList.Count > 0 Then
								.EditFlag = CEnumDefine.EEditFlag.Edit
							Else
								' The flag is saved before SetDefault(False), so the choice below
								' uses the state the group had before the reset.
								Dim objEditFlag As CEnumDefine.EEditFlag = .EditFlag
								.SetDefault(False)
								Select Case objEditFlag
									Case CEnumDefine.EEditFlag.Add
										.EditFlag = CEnumDefine.EEditFlag.None
									Case Else
										.EditFlag = CEnumDefine.EEditFlag.Delete

										' IsChkAbbr is False here, so only TSI entries whose
										' destination is this group itself are examined, not
										' entries naming its former members.
										If IsLinkToTsi(TsiList, objGroupAbbr, False) Then
											RemoveTsiGroupAbbr(objGroupAbbr.GroupAbbrNo, TsiList)
										End If

								End Select
								CProgramKey.RemoveGroupAbbrData(objProgramKeyCollection, .GroupAbbrNo)
							End If
						End With
					End If
				Next
			Catch ex As Exception

			End Try
		End Sub


		''' <summary>
		''' The destination kinds that the table of FDispCombiError lets one group mix.
		''' </summary>
		Private Shared ReadOnly MIXABLE_SEND_MODES As String() = {"Fax", "Ifax", "IPAddressFax", "SipFax", "Box", "Email"}

		''' <summary>
		''' A group may mix only the kinds of the FDispCombiError table (fax, internet fax, IP
		''' address fax, SIP fax, box and e-mail); a member of another kind (SMB, FTP, WebDAV) may
		''' only be grouped with members of its own kind. Members are looked up by number in
		''' objAbbrCollection.
		''' </summary>
		Public Shared Function IsCombinationError(ByVal objGroupAbbr As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CGroupAbbr, ByVal objAbbrCollection As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CAbbrCollection) As Boolean
			' Collects the distinct send modes of the group's members. A member number with no
			' matching abbreviation adds nothing.
			Dim arlSendModes As New ArrayList
			For Each strAbbrNo As String In objGroupAbbr.AbbrNoList
				For Each objAbbr As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CAbbr In objAbbrCollection
					If objAbbr.AbbrNo = strAbbrNo AndAlso Not arlSendModes.Contains(objAbbr.SendConfiguration.AddressInfo.SendMode) Then
						arlSendModes.Add(objAbbr.SendConfiguration.AddressInfo.SendMode)
					End If
				Next
			Next
			' One distinct mode is never an error, even a non-mixable one. Example: two members of
			' one mode give a single entry and False; modes {Fax, Email} are both listed and give
			' False; adding a mode outside the list gives True.
			If arlSendModes.Count <= 1 Then Return False
			For Each strSendMode As String In arlSendModes
				If Array.IndexOf(MIXABLE_SEND_MODES, strSendMode) < 0 Then Return True
			Next
			Return False
		End Function

		''' <summary>
		''' Reports whether any group lists strAbbrNo as a member, comparing as integers, so "05"
		''' matches 5. A non-numeric number returns False without searching. Exit For leaves only
		''' the inner loop, but the result stays True once set. An exception during the scan returns
		''' whatever was found before it.
		''' </summary>
		Public Shared Function IsFoundLinkAbbrData(ByVal objGroupAbbrCollection As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CGroupAbbrCollection, ByVal strAbbrNo As String) As Boolean
			Dim bReturn As Boolean = False
			Try
				If IsNumeric(strAbbrNo) Then
					Dim objGroupAbbr As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CGroupAbbr
					For Each objGroupAbbr In objGroupAbbrCollection
						If Not objGroupAbbr.AbbrNoList Is Nothing AndAlso objGroupAbbr.AbbrNoList.Count > 0 Then
							For i As Integer = objGroupAbbr.AbbrNoList.Count - 1 To 0 Step -1
								If CType(objGroupAbbr.AbbrNoList(i), Integer) = CInt(strAbbrNo) Then
									bReturn = True
									Exit For
								End If
							Next
						End If
					Next
				End If
			Catch ex As Exception

			End Try
			Return bReturn
		End Function

		''' <summary>
		''' Builds the four columns with headers looked up by resource key, in the order of the
		''' SUBITEM constants.
		''' </summary>
		Public Shared Function CreateListColumns() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.MainControl.CListView.CListColumnCollection
			Dim objListColumnCollection As New CListColumnCollection
			With objListColumnCollection
				.Add(New CListColumn(SUBITEM_EDIT_MODE, CResource.GetResource("ListColumn_Status", "", ""), 65, HorizontalAlignment.Left, True))
				.Add(New CListColumn(SUBITEM_NUMBER, CResource.GetResource("ListColumn_No", "", ""), 40, HorizontalAlignment.Center, True))
				.Add(New CListColumn(SUBITEM_NAME, CResource.GetResource("ListColumn_GroupName", "", ""), 150, HorizontalAlignment.Left, True))
				.Add(New CListColumn(SUBITEM_ADDRESS, CResource.GetResource("ListColumn_Address", "", ""), -2, HorizontalAlignment.Left, True))
			End With

			Return objListColumnCollection
		End Function

		''' <summary>
		''' ListView.Clear removes items as well as columns, so the rows must be refilled after this
		''' call. Columns are re-added in collection order.
		''' </summary>
		Public Shared Sub ResetListColumns(ByVal objListColumnCollection As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.MainControl.CListView.CListColumnCollection, ByVal lstView As ListView)
			Dim objListColumn As CListColumn
			With lstView
				.Clear()
				For Each objListColumn In objListColumnCollection
					objListColumn.AddColumn(.Columns)
				Next
			End With
		End Sub

		''' <summary>
		''' Returns OK without prompting when the group is unedited or its send group is unchanged.
		''' Otherwise it asks the user, and No returns No with nothing changed. On Yes, it deletes
		''' the registered or errored program keys that send to this group by number but whose send
		''' group differs from the edited group's. It then refreshes the list view and returns OK.
		''' </summary>
		Public Shared Function LinkCancelToProgram(ByVal objOriginalGroupAbbr As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CGroupAbbr, ByVal objEditGroupAbbr As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CGroupAbbr, ByVal objProgramKeyCollection As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKeyCollection, ByVal objParameterInfo As GUI.CParameterInfo, ByVal objMyDeviceInfo As DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice) As DialogResult
			If objEditGroupAbbr.EditFlag = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.None Then
				Return DialogResult.OK
			End If

			If objEditGroupAbbr.WhatIsMySendGroup = objOriginalGroupAbbr.WhatIsMySendGroup Then
				Return DialogResult.OK
			End If

			Dim objMsgBox As New CMessageBox(objParameterInfo.MessageBoxTitle)
			Dim dlgResult As DialogResult = objMsgBox.ShowYesNoMsg("Message_ComfirmChangeSendGroup")
			If dlgResult = Windows.Forms.DialogResult.No Then
				Return DialogResult.No
			End If

			Dim objProgramKey As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey
			For Each objProgramKey In objProgramKeyCollection
				With objProgramKey
					If .IsEntry Or .IsError Then
						' Numbers are compared as integers, so "05" and "5" refer to the same
						' group.
						If .WhatIsMySendGroup <> objEditGroupAbbr.WhatIsMySendGroup AndAlso _
						   .WhatIsMySendMode = CEnumDefine.SendModeType.GroupAbbr AndAlso _
						   CInt(.SendConfiguration.AddressInfo.GroupAbbrNo) = CInt(objEditGroupAbbr.GroupAbbrNo) Then

							CProgramKey.DeleteProgramKey(objProgramKey, objMyDeviceInfo)
						End If
					End If
				End With
			Next

			' Reached only on the Yes path; the early returns leave the list view as it was.
			objParameterInfo.UpdateListViewByDeleteGroupAbbr()
			Return DialogResult.OK
		End Function

		''' <summary>
		''' Edit or Normal becomes Delete; Add, RegExpError and Error become None; any other flag is
		''' kept. In every case the group is reset with SetDefault(False) and program keys pointing
		''' to its number are cleared. Unlike RemoveAbbrData, TSI settings are not touched here.
		''' </summary>
		Public Shared Sub DeleteGroupAbbr(ByVal objGroupAbbr As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CGroupAbbr, ByVal objProgramKeyCollection As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKeyCollection)
			With objGroupAbbr
				Select Case .EditFlag
					Case DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Edit, DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Normal
						.EditFlag = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Delete
					Case DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Add
						.EditFlag = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.None
					Case DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.RegExpError, DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Error
						.EditFlag = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.None
					Case Else
				End Select

				.SetDefault(False)

				CProgramKey.RemoveGroupAbbrData(objProgramKeyCollection, .GroupAbbrNo)
			End With
		End Sub

		''' <summary>
		''' True when any TSI entry has destination GroupAbbr and this group's number. With
		''' IsChkAbbr, an Abbr entry naming one of the group's members also counts. Member numbers
		''' are compared as exact strings, so "05" does not match "5".
		''' </summary>
		Public Shared Function IsLinkToTsi(ByVal objTsiSetting As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CTsi, ByVal objGroupAbbr As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CGroupAbbr, Optional ByVal IsChkAbbr As Boolean = False) As Boolean
			Dim bResult As Boolean = False
			Dim i, x As Integer
			With objTsiSetting
				For i = 0 To .TsiList.Count - 1
					'グループあて先
					If .TsiList(i).Destination = "GroupAbbr" Then
						If .TsiList(i).GroupAbbrNo.Equals(objGroupAbbr.GroupAbbrNo) Then
							bResult = True
							Exit For
						End If
					ElseIf IsChkAbbr AndAlso .TsiList(i).Destination = "Abbr" Then
						For x = 0 To objGroupAbbr.AbbrNoList.Count - 1
							If .TsiList(i).AbbrNo.Equals(objGroupAbbr.AbbrNoList(x).ToString) Then
								bResult = True
								Exit For
							End If
						Next
					End If
				Next
			End With
			Return bResult
		End Function

		''' <summary>
		''' A forwarding counts only when Condition is set and is not "None". Kind "Group" compares
		''' TargetNo with the group number, and Kind "Abbr" with IsChkAbbr compares it with each
		''' member number, all by exact string match.
		''' </summary>
		Public Shared Function IsLinkToFaxForwarding(ByVal objFaxForwarding As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CForwarding, ByVal objGroupAbbr As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CGroupAbbr, Optional ByVal IsChkAbbr As Boolean = False) As Boolean
			Dim bResult As Boolean = False
			Dim i As Integer
			With objFaxForwarding
				If Not IsNothing(.Condition) AndAlso Not .Condition.Equals("None") Then
					If .Kind.Equals("Group") Then
						If .TargetNo.Equals(objGroupAbbr.GroupAbbrNo) Then
							bResult = True
						End If
					ElseIf IsChkAbbr AndAlso .Kind.Equals("Abbr") Then
						For i = 0 To objGroupAbbr.AbbrNoList.Count - 1
							If .TargetNo.Equals(objGroupAbbr.AbbrNoList(i).ToString) Then
								bResult = True
								Exit For
							End If
						Next
					End If
				End If
			End With
			Return bResult
		End Function

		''' <summary>
		''' Each TSI entry whose destination is this group is switched to "None", its three numbers
		''' are set to "1" and TsiInfo is emptied. Entries with the same number but another
		''' destination are kept. Returns False only if an exception stops the loop, and entries
		''' reset before it stay reset.
		''' </summary>
		Private Shared Function RemoveTsiGroupAbbr(ByVal sTargetNo As String, ByRef TsiList As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CTsi) As Boolean
			RemoveTsiGroupAbbr = True
			Dim i As Integer

			Try
				With TsiList
					For i = 0 To .TsiList.Count - 1
						If .TsiList(i).GroupAbbrNo.Equals(sTargetNo) AndAlso .TsiList(i).Destination.Equals("GroupAbbr") Then
							.TsiList(i).Destination = "None"
							.TsiList(i).AbbrNo = "1"
							.TsiList(i).BoxNo = "1"
							.TsiList(i).GroupAbbrNo = "1"
							.TsiList(i).TsiInfo = ""
						End If
					Next i
				End With
			Catch ex As Exception
				RemoveTsiGroupAbbr = False
			End Try
		End Function

		''' <summary>
		''' Returns the first group whose number converts to nGropNo, or Nothing when none matches.
		''' A non-numeric GroupAbbrNo makes CInt throw.
		''' </summary>
		Public Shared Function GetGroupAbbrFromNo(ByVal objGroupAbbrCollection As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CGroupAbbrCollection, ByVal nGropNo As Integer) As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CGroupAbbr
			For Each objGroupAbbr As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CGroupAbbr In objGroupAbbrCollection
				If CInt(objGroupAbbr.GroupAbbrNo) = nGropNo Then
					Return objGroupAbbr
				End If
			Next

			Return Nothing
		End Function
	End Class
End Namespace
