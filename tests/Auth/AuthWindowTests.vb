Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Main
Imports DRADEVIO.bt.psa.v4.SdkLibV511s.ComSequence
Imports DevUserAuth = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth
Imports NodeType = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.CCtrPh10PluginTypes.FunctionTreeNodeType

Namespace Auth
   ''' <summary>
   ''' The authentication panels of the window as the host opens it on a printer new from the
   ''' factory: a user of the printer edited in the user dialog, upper limits set in bulk on the
   ''' users and departments the printer holds, an authentication server added to an empty
   ''' slot and written, counters cleared and a default server changed, written and loaded again,
   ''' the user method changed alone on the authentication settings panel, and a user put in a
   ''' department once Connect is written.
   ''' </summary>
   Public Class AuthWindowTests
      Inherits Global.Tests.Main.PrinterTestBase

      ''' <summary>
      ''' Finds the one control with the name among all descendants of objParent; Single throws,
      ''' failing the test, when the name is missing or found more than once.
      ''' </summary>
      Private Shared Function Part(ByVal objParent As Control, ByVal strName As String) As Control
         Return objParent.Controls.Find(strName, True).Single()
      End Function

      ''' <summary>The printer of a new plug-in, holding the user alice and the department sales (password 1111), not yet saved.</summary>
      Private Function PrinterWithAliceAndSales(ByVal objPlugin As CCtrPh10Plugin) As CStandInPrinter
         ' The printer is returned unsaved so callers can change it further before calling Save,
         ' as the counter test does.
         Dim objPrinter As CStandInPrinter = NewPrinter(objPlugin)
         With objPrinter.Device.DeviceData.Authentication
            Dim objUser As New DevUserAuth.CUserInfo
            objUser.AuthUserSetting.UserName = "alice"
            .UserCollection.Add(objUser)
            Dim objTrack As New DevUserAuth.CTrackInfo
            objTrack.TrackSetting.TrackName = "sales"
            objTrack.TrackSetting.TrackPassword = "1111"
            .TrackCollection.Add(objTrack)
         End With
         Return objPrinter
      End Function

      ''' <summary>Adds a server in the first slot of the server list: its type chosen in FSelectMode, then its values typed in the type's dialog and OK.</summary>
      Private Shared Function AddServer(ByVal objView As FDeviceView, ByVal strType As String, ByVal strDialog As String, ByVal aryValues As String()()) As ListView
         ' The server list is shown and its first slot selected; each handler below checks the
         ' form's name and returns False for any other form, so each dialog is met by its own
         ' handler.
         Dim lstServer As ListView = ShowPanel(Of ListView)(objView, NodeType.AuthModeServerType, "lstTitle")
         lstServer.Items(0).Selected = True
         Using objAnswers As New Global.Tests.Files.DialogAnswers
            objAnswers.Act(Function(f)
                              If f.Name <> "FSelectMode" Then Return False
                              ' strType names the radio button of the server type, for example
                              ' rdoSmb2 or rdoLdap.
                              CType(Part(f, strType), RadioButton).Checked = True
                              Return Press(f, "FSelectMode", "btnOK")
                           End Function)
            objAnswers.Act(Function(f)
                              If f.Name <> strDialog Then Return False
                              ' Each entry of aryValues is a pair: the control's name, then the
                              ' text typed into it.
                              For Each objValue As String() In aryValues
                                 Part(f, objValue(0)).Text = objValue(1)
                              Next
                              Return Press(f, strDialog, "btnOK")
                           End Function)
            ' The edit button on the selected slot opens the type choice; OK there leads on to the
            ' chosen type's own dialog.
            CType(Part(objView, "btnEdit_AcsD"), Button).PerformClick()
            ' AllAnswered is asserted inside the scope, so a dialog that never opened fails the
            ' test at this point.
            Assert.True(objAnswers.AllAnswered)
         End Using
         Return lstServer
      End Function

      ''' <summary>Opens the first user of the user list in the user dialog, fills it with fnFill and presses OK.</summary>
      Private Shared Sub EditFirstUser(ByVal objView As FDeviceView, ByVal fnFill As Action(Of Form))
         Dim btnEdit As Button = ShowPanel(Of Button)(objView, NodeType.AuthUserType, "btnEdit_AcsD")
         ' The user list is reached from the button: it is the one ListView among the children of
         ' the button's grandparent, and its first row is the user to edit.
         btnEdit.Parent.Parent.Controls.OfType(Of ListView)().Single().Items(0).Selected = True
         Using objAnswers As New Global.Tests.Files.DialogAnswers
            objAnswers.Act(Function(f)
                              If f.Name <> "FEdit" Then Return False
                              fnFill(f)
                              Return Press(f, "FEdit", "btnOK")
                           End Function)
            btnEdit.PerformClick()
            Assert.True(objAnswers.AllAnswered)
         End Using
      End Sub

      <Fact>
      Public Sub AUsersMailChangedInTheUserDialogIsKept()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         Dim objPrinter As CStandInPrinter = NewPrinter(objPlugin)
         ' Bob is added and saved before the window opens, so the window loads him from the
         ' printer as its first user.
         Dim objBob As New DevUserAuth.CUserInfo
         objBob.AuthUserSetting.UserName = "bob"
         objPrinter.Device.DeviceData.Authentication.UserCollection.Add(objBob)
         objPrinter.Save()
         Dim objView As FDeviceView = OpenWindow(objPlugin)

         ' The mail box is a composite control; its inner txtData box takes the text.
         EditFirstUser(objView, Sub(f) Part(f, "txtMailAddress").Controls("txtData").Text = "bob@example.com")
         With DeviceOf(objView).DeviceData.Authentication.UserCollection(0).AuthUserSetting
            Assert.Equal("bob@example.com", .Address)
            ' The refer level, which the dialog was not asked to change, must still read "0" after
            ' OK.
            Assert.Equal("0", .ReferLicence.ReferLevelSetting.ReferLevel)
         End With
      End Sub

      <Fact>
      Public Sub UpperLimitsSetInBulkReachTheUsersAndDepartmentsOfThePrinter()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         PrinterWithAliceAndSales(objPlugin).Save()
         Dim objView As FDeviceView = OpenWindow(objPlugin)

         ' Each pair is the panel to show and the menu item that sets limits in bulk for that
         ' panel's list: users, then departments.
         For Each objTarget As Object() In {New Object() {NodeType.AuthUserType, "mnuSettingLimitUser"}, New Object() {NodeType.AuthAccountType, "mnuSettingLimitTrack"}}
            ' Only showing the panel matters here; the returned button is not used.
            ShowPanel(Of Button)(objView, CType(objTarget(0), NodeType), "btnAdd_AcsD")
            Using objAnswers As New Global.Tests.Files.DialogAnswers
               ' All entries, the total limit the counter plus 500, limits that are off switched on.
               objAnswers.Act(Function(f)
                                 ' The form is matched by its type name rather than its Name
                                 ' property.
                                 If f.GetType().Name <> "FCounterLimit" Then Return False
                                 CType(Part(f, "rdoAllLimit_Acs"), RadioButton).Checked = True
                                 CType(Part(f, "chkLimitTotal_Acs"), CheckBox).Checked = True
                                 Part(f, "cmbLimitTotal").Text = "500"
                                 CType(Part(f, "chkForceUpdateSetting_Acs"), CheckBox).Checked = True
                                 CType(Part(f, "btnOK"), Button).PerformClick()
                                 Return True
                              End Function)
               ' The menu item opens FCounterLimit; the handler fills it and presses OK before
               ' control returns here.
               MenuItem(objView, CStr(objTarget(1))).PerformClick()
               Assert.True(objAnswers.AllAnswered)
            End Using
         Next
         With DeviceOf(objView).DeviceData.Authentication
            ' Both alice and sales, the only entries, receive a total limit of 500 switched on.
            Assert.True(.UserCollection(0).AuthUserSetting.TotalPrint.IsLimitOn)
            Assert.Equal("500", .UserCollection(0).AuthUserSetting.TotalPrint.Limit)
            Assert.True(.TrackCollection(0).TrackSetting.TotalPrint.IsLimitOn)
            Assert.Equal("500", .TrackCollection(0).TrackSetting.TotalPrint.Limit)
         End With
      End Sub

      <Fact>
      Public Sub AServerAddedToAnEmptySlotIsListedAndWrittenToThePrinter()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         NewPrinter(objPlugin)
         Dim objView As FDeviceView = OpenWindow(objPlugin)

         ' rdoSmb2 leads to the FEditNTLMv2 dialog, and the server is later written with the type
         ' Ntlmv2.
         Dim lstServer As ListView = AddServer(objView, "rdoSmb2", "FEditNTLMv2", {({"txtServerName", "ntlm2srv"}), ({"txtDomain", "corp"})})
         Assert.Contains("ntlm2srv", Texts(lstServer.Items(0)))
         ' Once the slot holds a server, the delete button is enabled.
         Assert.True(Part(objView, "btnDelete_Acs").Enabled)

         WriteToPrinter(objView)
         With CStandInPrinter.Open(objPlugin.TargetDeviceManagementInfo).Device.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting
            Assert.True(.AuthenticationServerInfoList(0).IsEntryInfo)
            Assert.Equal("ntlm2srv", .AuthenticationServerInfoList(0).ServerName)
            Assert.Equal("Ntlmv2", .AuthenticationServerInfoList(0).ServerType)
            ' Only the first slot is filled; the second stays without an entry.
            Assert.False(.AuthenticationServerInfoList(1).IsEntryInfo)
         End With
      End Sub

      <Fact>
      Public Sub CountersClearedInTheUserAndDepartmentListsReadBackAsZeroAndNoClearIsAskedAgain()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         Dim objPrinter As CStandInPrinter = PrinterWithAliceAndSales(objPlugin)
         With objPrinter.Device.DeviceData.Authentication
            ' Each counter is set both as a total and as one Bw entry in the list, so both places
            ' must read 0 after the clear.
            .UserCollection(0).AuthCounter.TotalCounter = "120"
            .UserCollection(0).AuthCounter.TotalCounterList.Add(New DevUserAuth.Parameter.CTypeCounter With {.CounterType = "Bw", .Count = "120"})
            .TrackCollection(0).TrackCounter.TotalCounter = "50"
            .TrackCollection(0).TrackCounter.TotalCounterList.Add(New DevUserAuth.Parameter.CTypeCounter With {.CounterType = "Bw", .Count = "50"})
         End With
         objPrinter.Save()
         Dim objView As FDeviceView = OpenWindow(objPlugin)

         For Each objTarget As Object() In {New Object() {NodeType.AuthUserType, "mnuClearCounterUser"}, New Object() {NodeType.AuthAccountType, "mnuClearCounterTrack"}}
            ShowPanel(Of Button)(objView, CType(objTarget(0), NodeType), "btnAdd_AcsD")
            Using objAnswers As New Global.Tests.Files.DialogAnswers
               ' The handler presses OK on whatever name the FCounterClear form has, and returns
               ' False for any other form.
               objAnswers.Act(Function(f) f.GetType().Name = "FCounterClear" AndAlso Press(f, f.Name, "btnOK"))
               MenuItem(objView, CStr(objTarget(1))).PerformClick()
               Assert.True(objAnswers.AllAnswered)
            End Using
         Next
         WriteToPrinter(objView)

         ' A second plug-in's window reads the printer as the write left it; ExecuteCounterClear
         ' must be back to False so the clear is not requested again.
         With DeviceOf(OpenWindow(NewPlugin())).DeviceData.Authentication
            Assert.Equal({"0", "0", "False"}, {.UserCollection(0).AuthCounter.TotalCounter, .UserCollection(0).AuthCounter.TotalCounterList(0).Count, .UserCollection(0).ExecuteCounterClear})
            Assert.Equal({"0", "0", "False"}, {.TrackCollection(0).TrackCounter.TotalCounter, .TrackCollection(0).TrackCounter.TotalCounterList(0).Count, .TrackCollection(0).ExecuteCounterClear})
         End With
      End Sub

      <Fact>
      Public Sub ADefaultServerAndFunctionLimitChangedAndWrittenShowNoChangeAtTheNextLoad()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         Dim objPrinter As CStandInPrinter = NewPrinter(objPlugin)
         For i As Integer = 0 To 1
            With objPrinter.Device.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList(i)
               ' Both slots are marked as entries with EditFlag None before the save, so the
               ' window opens on two stored servers.
               .EditFlag = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.None
               .IsEntryInfo = True
               .ServerName = "srv" & i
               .ServerType = "Ntlmv2"
            End With
         Next
         objPrinter.Save()
         Dim objView As FDeviceView = OpenWindow(objPlugin)

         ' The second server made the default as the mouse selects it, and a function permission ticked.
         Dim lstServer As ListView = ShowPanel(Of ListView)(objView, NodeType.AuthModeServerType, "lstTitle")
         lstServer.SelectedItems.Clear()
         lstServer.Items(1).Selected = True
         ' OnMouseUp is protected, so it is called through reflection; the left click at 10, 30
         ' follows the row selection, and the assertions expect it to be what the default button
         ' acts on.
         GetType(Control).GetMethod("OnMouseUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(lstServer, {New MouseEventArgs(MouseButtons.Left, 1, 10, 30, 0)})
         CType(Part(objView, "btnDefaultSetting_Acs"), Button).PerformClick()
         With CType(Part(Part(objView, "clbFunctionPermission"), "clbList"), CheckedListBox)
            .SelectedIndex = 0
            ' The first function permission is flipped from whatever it holds, so there is a
            ' change to write whatever its start value.
            .SetItemChecked(0, Not .GetItemChecked(0))
         End With
         WriteToPrinter(objView)

         ' A new plug-in opens the same printer, so its window shows what was written.
         Dim objNext As FDeviceView = OpenWindow(NewPlugin())
         ' DefaultServer holds the second server as "2", counting from 1.
         Assert.Equal("2", DeviceOf(objNext).DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.DefaultServer)
         ' With the next load matching the printer, the new window has nothing to write, so its
         ' write button is off.
         Assert.False(CType(Part(objNext, "btnWrite_AcsD"), Button).Enabled)
      End Sub

      <Fact>
      Public Sub AnLdapServerAddedWithTheDialogsMethodOpensAgainWithAllItsValuesAfterALoad()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         NewPrinter(objPlugin)
         Dim objView As FDeviceView = OpenWindow(objPlugin)

         ' The authentication method left as the dialog shows it.
         AddServer(objView, "rdoLdap", "FEditLDAP", {({"txtServerName", "ldapsrv"}), ({"txtHost", "ldap.example.com"}), ({"txtPortNumber", "389"}),
                                                    ({"txtSslPortNumber", "636"}), ({"txtTimeOut", "30"}), ({"txtSearchBase", "dc=example,dc=com"})})
         ' The server is written and then loaded back, so the dialog opened below shows the
         ' printer's values, not the window's.
         WriteToPrinter(objView)
         LoadFromPrinter(objView)

         Dim aryShown As String() = Nothing
         Dim lstServer As ListView = ShowPanel(Of ListView)(objView, NodeType.AuthModeServerType, "lstTitle")
         lstServer.Items(0).Selected = True
         Using objAnswers As New Global.Tests.Files.DialogAnswers
            objAnswers.Act(Function(f)
                              If f.Name <> "FEditLDAP" Then Return False
                              aryShown = {Part(f, "txtTimeOut").Text, Part(f, "txtSearchBase").Text, CStr(CType(Part(f, "cmbAuthMethod"), ComboBox).SelectedValue)}
                              ' Cancel closes the dialog without changing the server, after its
                              ' shown values are copied out.
                              Return Press(f, "FEditLDAP", "btnCancel")
                           End Function)
            CType(Part(objView, "btnEdit_AcsD"), Button).PerformClick()
            Assert.True(objAnswers.AllAnswered)
         End Using
         ' The method left untouched in the dialog is read back as Simple.
         Assert.Equal({"30", "dc=example,dc=com", "Simple"}, aryShown)
      End Sub

      <Fact>
      Public Sub AnNtlmV1ServerOfThePrinterIsListedAsNtlmV1()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         Dim objPrinter As CStandInPrinter = NewPrinter(objPlugin)
         ' The Ntlm server is placed directly in the printer's first slot and saved before the
         ' window opens.
         With objPrinter.Device.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList(0)
            .EditFlag = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.None
            .IsEntryInfo = True
            .ServerName = "ntlm1srv"
            .ServerType = "Ntlm"
            .NtlmInfo.NtlmDomain = "corp"
         End With
         objPrinter.Save()
         Dim objView As FDeviceView = OpenWindow(objPlugin)

         Dim lstServer As ListView = ShowPanel(Of ListView)(objView, NodeType.AuthModeServerType, "lstTitle")
         ' The row's last column shows the resource text AuthServer_Ntlm, the text for the Ntlm
         ' type.
         Assert.Equal(Library.CResource.GetResource("AuthServer_Ntlm", "", ""), Texts(lstServer.Items(0)).Last())
      End Sub

      <Fact>
      Public Sub AUserMethodChangedAloneIsWrittenAndUndoingAChangeLeavesWriteOff()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         NewPrinter(objPlugin)
         Dim objView As FDeviceView = OpenWindow(objPlugin)
         Dim btnWrite As Button = CType(Part(objView, "btnWrite_AcsD"), Button)

         ' The method combo is the cmbData box inside the ctlUserMethod item of the authentication
         ' root panel.
         Dim cmbMethod As ComboBox = CType(Part(ShowPanel(Of Control)(objView, NodeType.AuthRootType, "ctlUserMethod"), "cmbData"), ComboBox)
         cmbMethod.SelectedValue = "Server"
         ' Choosing Server and then Device again ends on the loaded value, so the write button
         ' stays off: the window compares with what it loaded.
         cmbMethod.SelectedValue = "Device"
         Assert.False(btnWrite.Enabled)
         cmbMethod.SelectedValue = "Server"
         ' Only a real difference from the loaded method enables the write button.
         Assert.True(btnWrite.Enabled)
         WriteToPrinter(objView)

         Dim objNext As FDeviceView = OpenWindow(NewPlugin())
         ' A fresh window reads Server back and, with nothing differing, keeps its write button
         ' off.
         Assert.Equal("Server", DeviceOf(objNext).DeviceData.Authentication.AuthSetting.AuthMode.AuthType)
         Assert.False(CType(Part(objNext, "btnWrite_AcsD"), Button).Enabled)
      End Sub

      <Fact>
      Public Sub AUserPutInADepartmentInTheUserDialogOnceConnectIsWrittenIsWrittenToThePrinter()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         PrinterWithAliceAndSales(objPlugin).Save()
         Dim objView As FDeviceView = OpenWindow(objPlugin)
         ' Connect is switched on and written first; the user dialog is opened only afterwards.
         CType(Part(ShowPanel(Of Control)(objView, NodeType.AuthRootType, "ctlConnect"), "chkData_Acs"), CheckBox).Checked = True
         WriteToPrinter(objView)

         Dim blnListShown As Boolean = False
         EditFirstUser(objView, Sub(f)
                                   ' Whether the department list shows is recorded inside the
                                   ' dialog and asserted after the dialog closes.
                                   blnListShown = Part(f, "cmbTrackName").Visible
                                   ' The department is picked by its value, the name sales held by
                                   ' the printer's only department.
                                   CType(Part(Part(f, "cmbTrackName"), "cmbData"), ComboBox).SelectedValue = "sales"
                                End Sub)
         Assert.True(blnListShown)
         WriteToPrinter(objView)
         ' The printer is opened again from the plug-in's device information to read what the
         ' second write stored.
         Assert.Equal("sales", CStandInPrinter.Open(objPlugin.TargetDeviceManagementInfo).Device.DeviceData.Authentication.UserCollection(0).AuthUserSetting.TrackName)
      End Sub

   End Class
End Namespace
