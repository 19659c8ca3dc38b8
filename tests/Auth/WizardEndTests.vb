Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Main
Imports DRADEVIO.bt.psa.v4.SdkLibV511s.ComSequence
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DevCDevice = DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice
Imports DevCDeviceData = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceData
Imports DevUserAuth = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth
Imports V20UserAuth = DRADEVIO.bt.psa.v2.DataObject.Device.UserAuth

Namespace Auth
   ''' <summary>
   ''' The authentication wizards run as the window starts them (FDeviceView's menu handlers), each
   ''' page answered as a user would, to their end against a printer stand-in kept in a temporary
   ''' folder: the printer then holds what the wizard set.
   ''' </summary>
   Public Class WizardEndTests
      Implements IDisposable

      ''' <summary>
      ''' A folder unique to each instance, so each test has its own printer files and logs.
      ''' </summary>
      Private ReadOnly myFolder As String = Path.Combine(Path.GetTempPath(), "AuthJobs_" & Guid.NewGuid().ToString("N"))
      ''' <summary>
      ''' The environment values in place before the constructor overrides them; Dispose puts them
      ''' back.
      ''' </summary>
      Private ReadOnly myOldFolder As String = Environment.GetEnvironmentVariable(CStandInPrinter.FOLDER_VARIABLE)
      Private ReadOnly myOldStep As String = Environment.GetEnvironmentVariable(CStandInPrinter.STEP_VARIABLE)
      ''' <summary>
      ''' This same record is passed to every wizard and to CStandInPrinter.Open, so both reach the
      ''' same printer.
      ''' </summary>
      Private ReadOnly myInfo As New CDeviceManagementInfo With {.HostAddress = "127.0.0.1", .RegisterName = "printer", .LocalFileName = "printer.dat", .MarketArea = "Japan"}
      ''' <summary>
      ''' Holds the answers queued for the dialogs the wizards open; NextOn adds one per page.
      ''' </summary>
      Private ReadOnly myAnswers As New Files.DialogAnswers
      ''' <summary>
      ''' Sixty seconds. It is started in the constructor and disposed first in Dispose.
      ''' </summary>
      Private ReadOnly myWatchdog As New Timer With {.Interval = 60000}

      Public Sub New()
         ' The Log folder is created ahead because its path is handed to each wizard.
         Directory.CreateDirectory(Path.Combine(myFolder, "Log"))
         ' Points CStandInPrinter at a printers folder inside this instance's folder. Environment
         ' variables are process-wide, which is why the old value is kept and restored.
         Environment.SetEnvironmentVariable(CStandInPrinter.FOLDER_VARIABLE, Path.Combine(myFolder, "printers"))
         ' STEP_VARIABLE is set to "0" for every test.
         Environment.SetEnvironmentVariable(CStandInPrinter.STEP_VARIABLE, "0")
         ' The administrator password carried in the record passed to the wizards.
         myInfo.AdminInfo.Password = "admin"
         ' All four functions are loadable, writable and operable, so the wizards may read and
         ' write every part.
         For Each eFunc As CEnumDefine.EFunction In {CEnumDefine.EFunction.Device, CEnumDefine.EFunction.Address, CEnumDefine.EFunction.Admin, CEnumDefine.EFunction.Auth}
            myInfo.LoadConfigList.Add(New CLoadConfig With {.FunctionKind = eFunc, .CanOperate = True, .DoLoad = True, .DoWrite = True})
         Next
         ' A wizard that stops on an unexpected page is closed, so that the test fails instead of waiting.
         AddHandler myWatchdog.Tick, Sub()
                                        ' ToList takes a snapshot first, because setting
                                        ' DialogResult closes a modal form and would change
                                        ' Application.OpenForms during the loop. The Cancel makes
                                        ' the wizard's Execute return, so the test fails rather
                                        ' than waits.
                                        For Each objForm As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                                           objForm.DialogResult = DialogResult.Cancel
                                        Next
                                     End Sub
         ' Started last, after the handler is attached.
         myWatchdog.Start()
      End Sub

      Public Sub Dispose() Implements IDisposable.Dispose
         ' The timer goes first, so its tick cannot cancel a form while the rest is torn down.
         myWatchdog.Dispose()
         myAnswers.Dispose()
         ' Restores the values saved in the fields. A variable that was unset before is set back
         ' to Nothing, which removes it.
         Environment.SetEnvironmentVariable(CStandInPrinter.FOLDER_VARIABLE, myOldFolder)
         Environment.SetEnvironmentVariable(CStandInPrinter.STEP_VARIABLE, myOldStep)
         ' Deleted recursively, together with the printer files and logs inside.
         Directory.Delete(myFolder, True)
      End Sub

      ''' <summary>Sets the printer's settings up, then gives what the window holds after loading it.</summary>
      Private Function LoadedPrinter(ByVal fnSetUp As Action(Of DevCDeviceData)) As DevCDevice
         ' Opens the printer kept for myInfo and gives it the state these tests start from: up to
         ' 100 entries, device authentication and a user share of 40.
         Dim objPrinter As CStandInPrinter = CStandInPrinter.Open(myInfo)
         With objPrinter.Device.DeviceData.Authentication
            .AuthCapability.MaxEntry = "100"
            .AuthSetting.AuthMode.AuthType = "Device"
            .AuthSetting.AuthMode.AssignedAuthUser = "40"
         End With
         ' The test's own setup runs after these values, so it can override them.
         fnSetUp(objPrinter.Device.DeviceData)
         objPrinter.Save()
         ' Saved before reading, so the device returned is what a load of the stored data gives,
         ' not the object just edited.
         Return objPrinter.Read()
      End Function

      ''' <summary>What the printer now keeps.</summary>
      Private Function Printer() As DevCDeviceData
         ' Opens afresh on each call, so it shows what the wizard saved rather than an object the
         ' test holds.
         Return CStandInPrinter.Open(myInfo).Device.DeviceData
      End Function

      ''' <summary>
      ''' On the wizard page T: fnAct does what the user does there, then Next (the wizard's accept
      ''' button) is pressed once it can be.
      ''' </summary>
      Private Sub NextOn(Of T As Control)(Optional ByVal fnAct As Action(Of T) = Nothing)
         myAnswers.Act(Function(objForm As Form)
                          ' The page is looked for among all nested controls, since a wizard page
                          ' sits inside the form's containers.
                          Dim objPage As T = Descendants(objForm).OfType(Of T)().FirstOrDefault()
                          Dim objNext As Button = TryCast(objForm.AcceptButton, Button)
                          ' Returns False while no page of type T is shown or Next is missing or
                          ' disabled, so this answer is not used on another page.
                          If objPage Is Nothing OrElse objNext Is Nothing OrElse Not objNext.Enabled Then Return False
                          ' The user's action runs on the page found, before the click.
                          If fnAct IsNot Nothing Then fnAct(objPage)
                          ' The click is posted rather than run, so it happens after this answer
                          ' returns and the next page appears outside the answer callback.
                          objForm.BeginInvoke(New MethodInvoker(AddressOf objNext.PerformClick))
                          Return True
                       End Function)
      End Sub

      ''' <summary>
      ''' Depth-first, each parent before its children; a control with no children gives an empty
      ''' list.
      ''' </summary>
      Private Shared Function Descendants(ByVal objParent As Control) As IEnumerable(Of Control)
         Dim lstAll As New List(Of Control)
         For Each objChild As Control In objParent.Controls
            lstAll.Add(objChild)
            lstAll.AddRange(Descendants(objChild))
         Next
         Return lstAll
      End Function

      Private Shared Function User(ByVal strName As String, ByVal strCount As String) As DevUserAuth.CUserInfo
         Dim objUser As New DevUserAuth.CUserInfo
         objUser.AuthUserSetting.UserName = strName
         ' AuthNo takes the name, so a restored user's AuthNo can be checked against it.
         objUser.AuthCounter.AuthNo = strName
         objUser.AuthCounter.TotalCounter = strCount
         Return objUser
      End Function

      <Fact>
      Public Sub ChangeAuthModeWritesTheChosenModeToThePrinter()
         ' The printer starts with authentication "None", so writing "Device" is a visible change.
         Dim objDevice As DevCDevice = LoadedPrinter(Sub(d) d.Authentication.AuthSetting.AuthMode.AuthType = "None")
         Dim objTemplate As New Template.CTemplate
         ' One system template for device authentication without departments, the row the select
         ' page is expected to list first.
         Dim objMode As New Template.CAuthSettingTemplate With {.IsSystemTemplate = True}
         objMode.Template.AuthMode.AuthType = "Device"
         objMode.Template.TrackMode.TrackType = "None"
         objTemplate.AuthSettingTemplateList.Add(objMode)

         ' The log path and working folders all lie under this instance's folder, which Dispose
         ' removes.
         Dim objWizard As New ChangeAuthMode.CWizardControl(myInfo, objDevice, objTemplate, Nothing, Path.Combine(myFolder, "Log"), myFolder, "key", "Tests", myFolder)
         ' The answers are queued in the order the pages appear: start, mode choice with the first
         ' row selected, write start, and completion.
         NextOn(Of ChangeAuthMode.ChangeAuthModeStartPanel)()
         NextOn(Of ChangeAuthMode.ChangeAuthModeSelectModePanel)(Sub(p) Descendants(p).OfType(Of ListView)().First().Items(0).Selected = True)
         NextOn(Of ChangeAuthMode.ChangeAuthModeWriteStartPanel)()
         NextOn(Of ChangeAuthMode.ChangeAuthModeWriteCompletePanel)()
         ' Execute returns True once the wizard has run to its end.
         Assert.True(objWizard.Execute())

         ' The mode is checked both on the printer read back and on the wizard's result device.
         Assert.Equal("Device", Printer().Authentication.AuthSetting.AuthMode.AuthType)
         Assert.Equal("Device", objWizard.ResultDevice.DeviceDataB02.Authentication.AuthSetting.AuthMode.AuthType)
      End Sub

      <Fact>
      Public Sub ChangeAuthModeListsTheTwoUserModesByTheirWholeNames()
         Dim objDevice As DevCDevice = LoadedPrinter(Sub(d) d.Authentication.AuthSetting.AuthMode.AuthType = "None")
         Dim objTemplate As New Template.CTemplate
         ' Two templates with the same authentication type that differ only in department mode.
         For Each strTrack As String In {"None", "OnWithUserAuthentication"}
            Dim objMode As New Template.CAuthSettingTemplate With {.IsSystemTemplate = True}
            objMode.Template.AuthMode.AuthType = "Device"
            objMode.Template.TrackMode.TrackType = strTrack
            objTemplate.AuthSettingTemplateList.Add(objMode)
         Next

         Dim objWizard As New ChangeAuthMode.CWizardControl(myInfo, objDevice, objTemplate, Nothing, Path.Combine(myFolder, "Log"), myFolder, "key", "Tests", myFolder)
         NextOn(Of ChangeAuthMode.ChangeAuthModeStartPanel)()
         Dim aryModes As String() = Nothing
         myAnswers.Act(Function(objForm As Form)
                          ' Finds the list on the select page of whatever form is shown, and
                          ' returns False on any other page.
                          Dim objList As ListView = Descendants(objForm).OfType(Of ChangeAuthMode.ChangeAuthModeSelectModePanel)().SelectMany(Function(p) Descendants(p).OfType(Of ListView)()).FirstOrDefault()
                          If objList Is Nothing Then Return False
                          aryModes = objList.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).ToArray()
                          ' Cancelling here ends the wizard, so Execute returns False.
                          objForm.DialogResult = DialogResult.Cancel
                          Return True
                       End Function)
         Assert.False(objWizard.Execute())

         ' Two distinct texts mean the two modes are not shown under the same name.
         Assert.Equal(2, aryModes.Distinct().Count())
      End Sub

      <Fact>
      Public Sub ChangeAuthModeToUsersAndDepartmentsAsksTheUsersShareAndWritesBoth()
         ' Departments start switched off on the printer.
         Dim objDevice As DevCDevice = LoadedPrinter(Sub(d) d.Authentication.AuthSetting.TrackMode.TrackType = "None")
         Dim objTemplate As New Template.CTemplate
         Dim objMode As New Template.CAuthSettingTemplate With {.IsSystemTemplate = True}
         objMode.Template.AuthMode.AuthType = "Device"
         objMode.Template.TrackMode.TrackType = "OnWithUserAuthentication"
         objTemplate.AuthSettingTemplateList.Add(objMode)

         Dim objWizard As New ChangeAuthMode.CWizardControl(myInfo, objDevice, objTemplate, Nothing, Path.Combine(myFolder, "Log"), myFolder, "key", "Tests", myFolder)
         NextOn(Of ChangeAuthMode.ChangeAuthModeStartPanel)()
         NextOn(Of ChangeAuthMode.ChangeAuthModeSelectModePanel)(Sub(p) Descendants(p).OfType(Of ListView)().First().Items(0).Selected = True)
         ' On the share page the first NumericUpDown is set to 70.
         NextOn(Of ChangeAuthMode.ChangeAuthModeUserAssignPanel)(Sub(p) Descendants(p).OfType(Of NumericUpDown)().First().Value = 70)
         NextOn(Of ChangeAuthMode.ChangeAuthModeWriteStartPanel)()
         NextOn(Of ChangeAuthMode.ChangeAuthModeWriteCompletePanel)()
         Assert.True(objWizard.Execute())

         With Printer().Authentication.AuthSetting
            Assert.Equal("OnWithUserAuthentication", .TrackMode.TrackType)
            ' Both the department mode and the share of 70, kept as a string, reach the printer.
            Assert.Equal("70", .AuthMode.AssignedAuthUser)
         End With
      End Sub

      <Fact>
      Public Sub ChangeCounterAreaWritesTheUsersShareToThePrinter()
         ' One user with a counter of 5 on the printer.
         Dim objDevice As DevCDevice = LoadedPrinter(Sub(d) d.Authentication.UserCollection.Add(User("alice", "5")))

         Dim objWizard As New ChangeCounterArea.CWizardControl(myInfo, objDevice, Nothing, Path.Combine(myFolder, "Log"), myFolder, "key", "Tests", myFolder)
         NextOn(Of ChangeCounterArea.ChangeCounterAreaStartPanel)()
         ' This wizard reuses the share page of the mode wizard.
         NextOn(Of ChangeAuthMode.ChangeAuthModeUserAssignPanel)(Sub(p) Descendants(p).OfType(Of NumericUpDown)().First().Value = 70)
         Assert.True(objWizard.Execute())

         Assert.Equal("70", Printer().Authentication.AuthSetting.AuthMode.AssignedAuthUser)
         ' The user on the printer survives the change of share.
         Assert.Equal("alice", Printer().Authentication.UserCollection(0).AuthUserSetting.UserName)
         ' Here the result's share is checked in DeviceData.
         Assert.Equal("70", objWizard.ResultDevice.DeviceData.Authentication.AuthSetting.AuthMode.AssignedAuthUser)
      End Sub

      <Fact>
      Public Sub AuthRestoreWritesTheBackupsUsersWithTheirCountersCleared()
         Dim objDevice As DevCDevice = LoadedPrinter(Sub(d) d.Authentication.UserCollection.Add(User("alice", "5")))
         ' What the window hands the wizard after importing a backup: the backup's users in DeviceData.
         Dim objRestore As DevCDevice = objDevice.Copy()
         ' The restore copy drops the printer's user and gets two users with counters 12 and 7.
         objRestore.DeviceData.Authentication.UserCollection.Clear()
         objRestore.DeviceData.Authentication.UserCollection.Add(User("bob", "12"))
         objRestore.DeviceData.Authentication.UserCollection.Add(User("carol", "7"))
         objRestore.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "Device"
         objRestore.DeviceData.Authentication.AuthSetting.TrackMode.TrackType = "None"

         Dim objControl As New AuthRestore.AuthRestoreControl(myInfo, objRestore, Nothing, Path.Combine(myFolder, "Log"), myFolder, "key", "Tests", myFolder, False, True)
         ' On the start page the counters are chosen to start from zero.
         NextOn(Of AuthRestore.AuthRestoreStartPanel)(Sub(p) Descendants(p).OfType(Of RadioButton)().First(Function(r) r.Name = "rdoZero").Checked = True)
         ' The confirm page names the backup's authentication mode.
         Dim strMode As String = Nothing
         ' SubItems(1) of the first row in the confirm list holds the mode's text.
         NextOn(Of AuthRestore.AuthRestoreConfirmPanel)(Sub(p) strMode = Descendants(p).OfType(Of ListView)().First().Items(0).SubItems(1).Text)
         NextOn(Of AuthRestore.AuthRestoreCompletePanel)()
         Assert.True(objControl.Execute())
         ' The text shown is compared with the resource for user authentication.
         Assert.Equal(DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library.CResource.GetResource("AuthModeSimple_UserAuth", "", ""), strMode)

         Dim objUsers As DevUserAuth.CUserInfoCollection = Printer().Authentication.UserCollection
         ' Both restored users reach the printer in the backup's order, and alice is gone.
         Assert.Equal({"bob", "carol"}, objUsers.Cast(Of DevUserAuth.CUserInfo)().Select(Function(u) u.AuthUserSetting.UserName).ToArray())
         ' AuthNo is kept, while TotalCounter is no longer 12, as zero was chosen on the start
         ' page.
         Assert.Equal("bob", objUsers(0).AuthCounter.AuthNo)
         Assert.NotEqual("12", objUsers(0).AuthCounter.TotalCounter)
         ' The result device's B02 data also holds the restored users.
         Assert.Equal("bob", objControl.ResultDevice.DeviceDataB02.Authentication.UserCollection(0).AuthUserSetting.UserName)
      End Sub

   End Class
End Namespace
