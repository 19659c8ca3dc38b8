Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Main
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.SdkLibV511s.ComSequence
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine
Imports DevData = DRADEVIO.bt.psa.v4.DataObjectV511s
Imports Permanent = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter

Namespace Admin
   ''' <summary>
   ''' The reference groups panel: a group's name and reference level reach that group's
   ''' setting and show in its row, and the printer's values restore the panel; on a new printer,
   ''' they are written and shown again.
   ''' </summary>
   Public Class ReferGroupTests
      Inherits Global.Tests.Main.PrinterTestBase

      <Fact>
      Public Sub AGroupsNameAndLevelReachItsSetting()
         Dim objDevice As DevData.CDevice = AdminPanel.NewDevice()
         ' Twenty groups, indexes 1 to 20, each named "Group n" at level 1, so every item starts
         ' with a known value and group 3's edit can be told apart from group 4.
         For i As Integer = 1 To 20
            objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.ReferLicenceGroupList.Add(
               New Permanent.CReferLicenceGroup With {.Index = i.ToString, .ReferGroupNo = i.ToString, .ReferGroupName = "Group " & i, .ReferPossibleLevel = "1"})
         Next
         Using objPanel As New AdminPanel(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminReferenceGroupSettingType, objDevice)
            ' ctlReferLevel03 is the item of the group whose Index is "3"; its name box and level
            ' combo are looked up inside it.
            Dim objGroup3 As Control = objPanel.Part(Of Control)("ctlReferLevel03")
            Dim txtName As PsaInputText = objPanel.Part(Of PsaInputText)("txtData", objGroup3)
            Assert.Equal("Group 3", txtName.Text)

            txtName.Text = "Accounting"
            objPanel.Part(Of ComboBox)("cmbLevel", objGroup3).SelectedValue = "4"
            Dim objSetting = objPanel.Setting.PermanentSetting.ReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("3")
            ' Both values are checked on the group fetched by Index "3", not by list position.
            Assert.Equal({"Accounting", "4"}, {objSetting.ReferGroupName, objSetting.ReferPossibleLevel})
            ' The row's third column (SubItems index 2) joins the name and the level's resource
            ' text, so a level of 4 shows the UserReferLevel_4 text.
            Assert.Equal("Group Name: Accounting, Level: " & CResource.GetResource("UserReferLevel_4", "", ""), objPanel.Row(CConst.TypeAdminSetting.ctlReferLevel03).SubItems(2).Text)
            Assert.Equal("Group 4", objPanel.Setting.PermanentSetting.ReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("4").ReferGroupName)
            Assert.Equal(EEditFlag.Modify, objPanel.State())

            ' Putting back the original name and level returns the panel to Original: the state
            ' compares with the loaded values, not merely whether an edit happened.
            txtName.Text = "Group 3"
            objPanel.Part(Of ComboBox)("cmbLevel", objGroup3).SelectedValue = "1"
            Assert.Equal(EEditFlag.Original, objPanel.State())
         End Using
      End Sub

      <Fact>
      Public Sub ANewPrintersGroupIsWrittenAndShownAgain()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         NewPrinter(objPlugin)
         Dim objView As FDeviceView = OpenWindow(objPlugin)
         Dim objGroup3 As Control = ShowPanel(Of Control)(objView, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminReferenceGroupSettingType, "ctlReferLevel03")
         ' The controls are found by name anywhere inside group 3's item; Single fails the test if
         ' the name is missing or repeated.
         objGroup3.Controls.Find("txtData", True).OfType(Of PsaInputText)().Single().Text = "Accounting"
         objGroup3.Controls.Find("cmbLevel", True).OfType(Of ComboBox)().Single().SelectedValue = "4"
         WriteToPrinter(objView)
         Dim objGroups = CStandInPrinter.Open(objPlugin.TargetDeviceManagementInfo).Device.DeviceData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.ReferLicenceGroupList
         ' After the write the printer is opened again from the plug-in's device information;
         ' group 3 holds the edits, while group 4, untouched, reads level "0".
         Assert.Equal({"Accounting", "4", "0"}, {objGroups.GetItemByIndex("3").ReferGroupName, objGroups.GetItemByIndex("3").ReferPossibleLevel, objGroups.GetItemByIndex("4").ReferPossibleLevel})

         ' The panel as the window builds it again after the write.
         objGroup3 = ShowPanel(Of Control)(objView, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminReferenceGroupSettingType, "ctlReferLevel03")
         ' The rebuilt panel must show the written name and level, so a value the window loses
         ' when it builds the panel again fails here.
         Assert.Equal("Accounting", objGroup3.Controls.Find("txtData", True).OfType(Of PsaInputText)().Single().Text)
         Assert.Equal("4", objGroup3.Controls.Find("cmbLevel", True).OfType(Of ComboBox)().Single().SelectedValue)
      End Sub

   End Class
End Namespace
