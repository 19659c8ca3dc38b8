Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define
Imports DevAddress = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common
Imports PluginGui = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI

Namespace Address
   ''' <summary>
   ''' The Utility classes the address panels use, on a device built here: the speed dial check of
   ''' the edit dialog, the group combination rule of the group dialog, deleting a speed dial that a
   ''' group holds, pasting copied speed dials into empty slots, the speed-dial list's counts and
   ''' status column, and the binding side chosen for the automatic page copy.
   ''' </summary>
   Public Class AddressUtilityTests

      ''' <summary>
      ''' Reads the definition files before the speed dial and group validation setups that come
      ''' after them here; xUnit makes a new instance for each test, so every test starts from these
      ''' definitions.
      ''' </summary>
      Public Sub New()
         Global.Tests.Define.DefinitionFilesTests.InitDefinitions()
         Validater.InitAddress_Abbr(False)
         Validater.InitAddress_GroupAbbr()
      End Sub

      ''' <summary>
      ''' Builds a speed dial whose name, e-mail address, fax number and SMB host all derive from
      ''' strNo, so every send mode has data and only strSendMode decides which one applies; for
      ''' strNo "9" the name is "Entry 9", which the paste test looks for.
      ''' </summary>
      Private Shared Function NewAbbr(ByVal strNo As String, ByVal strSendMode As String, ByVal eFlag As CEnumDefine.EEditFlag) As DevAddress.CAbbr
         Dim objAbbr As New DevAddress.CAbbr
         objAbbr.AbbrNo = strNo
         objAbbr.Name = "Entry " & strNo
         objAbbr.SendConfiguration.AddressInfo.SendMode = strSendMode
         objAbbr.SendConfiguration.AddressInfo.EmailMode.ToInfo = "a" & strNo & "@example.com"
         objAbbr.SendConfiguration.AddressInfo.FaxMode.PhoneNumber = "0312345" & strNo
         objAbbr.SendConfiguration.AddressInfo.SmbMode.Host = "server" & strNo
         objAbbr.EditFlag = eFlag
         Return objAbbr
      End Function

      <Fact>
      Public Sub TheEditDialogsCheckRefusesAnEmptyName()
         Dim strError As String = ""
         Dim objAbbr As DevAddress.CAbbr = NewAbbr("1", "Email", CEnumDefine.EEditFlag.Add)
         objAbbr.Name = ""
         ' With the name blank the check fails and puts the resource key ValidateError_Neccesary
         ' into strError; the same entry passes once a name is set, so the name alone decides the
         ' outcome here.
         Assert.False(Utility.CAbbr.Validator(objAbbr, strError, "", Now.ToString, False))
         Assert.Equal("ValidateError_Neccesary", strError)

         objAbbr.Name = "Sales"
         Assert.True(Utility.CAbbr.Validator(objAbbr, strError, "", Now.ToString, False))
      End Sub

      <Fact>
      Public Sub AGroupMixesOnlyTheKindsOfTheCombinationTable()
         ' Four entered speed dials, one fax, one e-mail and two SMB, so a group can be tried with
         ' kinds that mix and with kinds that match.
         Dim objAbbrs As New DevAddress.CAbbrCollection
         objAbbrs.Add(NewAbbr("1", "Fax", CEnumDefine.EEditFlag.Entried))
         objAbbrs.Add(NewAbbr("2", "Email", CEnumDefine.EEditFlag.Entried))
         objAbbrs.Add(NewAbbr("3", "Smb", CEnumDefine.EEditFlag.Entried))
         objAbbrs.Add(NewAbbr("4", "Smb", CEnumDefine.EEditFlag.Entried))
         Dim objGroup As New DevAddress.CGroupAbbr With {.GroupAbbrNo = "1", .Name = "Team"}

         objGroup.AbbrNoList.AddRange(New String() {"1", "2"})
         ' Fax with e-mail is an allowed mix; adding the SMB entry "3" makes it an error, while
         ' "3" and "4", both SMB, are allowed again.
         Assert.False(Utility.CGroupAbbr.IsCombinationError(objGroup, objAbbrs))
         objGroup.AbbrNoList.Add("3")
         Assert.True(Utility.CGroupAbbr.IsCombinationError(objGroup, objAbbrs))
         objGroup.AbbrNoList.Clear()
         objGroup.AbbrNoList.AddRange(New String() {"3", "4"})
         Assert.False(Utility.CGroupAbbr.IsCombinationError(objGroup, objAbbrs))
      End Sub

      <Fact>
      Public Sub DeletingASpeedDialTakesItOutOfItsGroup()
         Dim objDevice As New DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice
         Dim objGroup As New DevAddress.CGroupAbbr With {.GroupAbbrNo = "1", .Name = "Team", .EditFlag = CEnumDefine.EEditFlag.Entried}
         objGroup.AbbrNoList.AddRange(New String() {"1", "2"})
         objDevice.DeviceData.Address.GroupAbbrCollection.Add(objGroup)

         ' RemoveAbbrData also takes the device's program keys and TSI setting, here those of an
         ' otherwise empty device; the group lists "1" and "2", so after removing "2" one number
         ' should remain.
         Utility.CGroupAbbr.RemoveAbbrData(objDevice.DeviceData.Address.GroupAbbrCollection, New ArrayList From {"2"}, _
                                           objDevice.DeviceData.Address.ProgramKeyCollection, objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi)

         Assert.Equal(1, objGroup.AbbrNoList.Count)
         Assert.Equal(CEnumDefine.EEditFlag.Edit, objGroup.EditFlag)
      End Sub

      <Fact>
      Public Sub PastedSpeedDialsFillTheEmptySlotsAsAdded()
         Dim objTarget As New DevAddress.CAbbrCollection
         objTarget.Add(NewAbbr("1", "Email", CEnumDefine.EEditFlag.Entried))
         objTarget.Add(New DevAddress.CAbbr With {.AbbrNo = "2", .EditFlag = CEnumDefine.EEditFlag.EmptyCanPaste})
         objTarget.Add(New DevAddress.CAbbr With {.AbbrNo = "3", .EditFlag = CEnumDefine.EEditFlag.EmptyCanPaste})
         Dim objCopied As New DevAddress.CAbbrCollection
         objCopied.Add(NewAbbr("9", "Email", CEnumDefine.EEditFlag.Entried))

         ' AddressAbbr returns how many copies it placed, 1 here: the copy lands in the first
         ' EmptyCanPaste slot at index 1, takes the copied name but keeps that slot's number "2",
         ' and is flagged Add, while slot "3" stays empty.
         Assert.Equal(1, Utility.CAbbr.AddressAbbr(objCopied, objTarget, 0, False))
         Assert.Equal("2", objTarget(1).AbbrNo)
         Assert.Equal("Entry 9", objTarget(1).Name)
         Assert.Equal(CEnumDefine.EEditFlag.Add, objTarget(1).EditFlag)
         Assert.Equal(CEnumDefine.EEditFlag.EmptyCanPaste, objTarget(2).EditFlag)
      End Sub

      <Fact>
      Public Sub ThePanelCountsTheEmptySlotsAnImportMayFillFromTheSelectedRow()
         Dim objDevice As New DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice
         ' Each row goes into both DeviceData and DeviceDataB02, so the panel finds the same four
         ' slots whichever set it reads.
         For Each objData As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceData In New DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceData() {objDevice.DeviceData, objDevice.DeviceDataB02}
            objData.Address.AbbrCollection.Add(NewAbbr("1", "Email", CEnumDefine.EEditFlag.Entried))
            objData.Address.AbbrCollection.Add(New DevAddress.CAbbr With {.AbbrNo = "2", .EditFlag = CEnumDefine.EEditFlag.EmptyCanPaste})
            objData.Address.AbbrCollection.Add(NewAbbr("3", "Fax", CEnumDefine.EEditFlag.Delete))
            objData.Address.AbbrCollection.Add(New DevAddress.CAbbr With {.AbbrNo = "4", .EditFlag = CEnumDefine.EEditFlag.EmptyCanPaste})
         Next
         Dim objMgmt As New DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo
         ' The parameter info, its list columns and its device window are all set up before the
         ' panel below is created, since the panel receives the parameter info in its constructor.
         Dim objParam As New PluginGui.CParameterInfo(objMgmt, "", Global.Tests.Define.DefinitionFilesTests.DataFolder(), "", objDevice)
         objParam.CreateListColumn(objDevice)
         objParam.FDeviceView = New PluginGui.Main.FDeviceView(New CCtrPh10Plugin())

         Using objForm As New Form, objPanel As New PluginGui.MdiChild.AddressSetting.MfpAbbrSetting(objMgmt, objDevice, objParam)
            objForm.Controls.Add(objPanel)
            objForm.Show()
            ' Row index 1 is slot "2", the first empty one.
            objPanel.SetFocusRow(1)
            Assert.Equal(1, objPanel.GetSelectRow())
            ' Slots 2 and 4 are empty; slot 3 waits for its deletion and stays used for an import.
            Assert.Equal(2, objPanel.GetAllEmptyCount4Imports())
            ' Counted without the import rule, the slot waiting for its deletion counts as empty
            ' too: slots 2, 3 and 4 give 3.
            Assert.Equal(3, objPanel.GetAllEmptyCount())
            objPanel.SetFocusRow(2)
            ' From row 2, which is slot "3", onward, only slot "4" is free for an import, so the
            ' later count is 1.
            Assert.Equal(1, objPanel.GetLaterEmptyCount4Imports())
         End Using
      End Sub

      <Fact>
      Public Sub TheStatusColumnShowsTheUpdateLabelForAnEditedEntryAndTheDeleteLabelForADeletedOne()
         Dim objDevice As New DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice
         For Each objData As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceData In New DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceData() {objDevice.DeviceData, objDevice.DeviceDataB02}
            objData.Address.AbbrCollection.Add(NewAbbr("1", "Email", CEnumDefine.EEditFlag.Edit))
            objData.Address.AbbrCollection.Add(NewAbbr("2", "Email", CEnumDefine.EEditFlag.Delete))
         Next
         Dim objMgmt As New DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo
         Dim objParam As New PluginGui.CParameterInfo(objMgmt, "", Global.Tests.Define.DefinitionFilesTests.DataFolder(), "", objDevice)
         objParam.CreateListColumn(objDevice)
         objParam.FDeviceView = New PluginGui.Main.FDeviceView(New CCtrPh10Plugin())

         Using objForm As New Form, objPanel As New PluginGui.MdiChild.AddressSetting.MfpAbbrSetting(objMgmt, objDevice, objParam)
            objForm.Controls.Add(objPanel)
            objForm.Show()
            ' Column 0 of each row is the status column: the Edit flag shows the Update label and
            ' the Delete flag the Delete label, in the order the entries were added.
            Dim lstAbbr As ListView = CType(objPanel.Controls.Find("lstAbbr", True).Single(), ListView)
            Assert.Equal("Update", lstAbbr.Items(0).SubItems(0).Text)
            Assert.Equal("Delete", lstAbbr.Items(1).SubItems(0).Text)
         End Using
      End Sub

      <Fact>
      Public Sub TheAutomaticPageCopyChoiceShownAsLeftGivesTheLeftBinding()
         Dim objParam As New PluginGui.CParameterInfo(New DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, "", Global.Tests.Define.DefinitionFilesTests.DataFolder(), "", New DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice)
         Using objForm As New Form, ctlPageCopy As New PluginGui.Setting.Address.UserControl.UCtlDetailPageCopy
            objForm.Controls.Add(ctlPageCopy)
            ctlPageCopy.InitControl(New ToolTip(), objParam)
            objForm.Show()
            ' Turning the automatic page copy on comes first, so the value read below starts with
            ' True.
            CType(ctlPageCopy.Controls.Find("chkSetting_Acs", True).Single(), CheckBox).Checked = True
            Dim cmbBind As ComboBox = CType(ctlPageCopy.Controls.Find("cmbBind", True).Single(), ComboBox)
            ' The left binding is chosen by its resource text, as the combo box shows it, rather
            ' than by a fixed index.
            cmbBind.SelectedIndex = cmbBind.FindStringExact(Library.CResource.GetResource("PageCopyBind_Left", "", ""))
            ' GetValue joins the on state, the Divide mode and the LeftBind side with commas,
            ' while GetText returns just the shown label of the chosen binding.
            Assert.Equal("True,Divide,LeftBind", ctlPageCopy.GetValue())
            Assert.Equal(Library.CResource.GetResource("PageCopyBind_Left", "", ""), ctlPageCopy.GetText(""))
         End Using
      End Sub

   End Class
End Namespace
