Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Main
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.SdkLibV511s.ComSequence
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminInfo.Status
Imports DRADEVIO.bt.psda.Core.DataContainer.BeanDefine
Imports DRADEVIO.bt.psda.pluginAction.PluginImpl

Namespace Main
   ''' <summary>
   ''' The window as the host opens it (GetDeviceInfoForm, SetTargetDevice, Init, Execute, as the
   ''' launcher does): the first load from the printer, and a write read back by a new load.
   ''' </summary>
   Public Class MainWindowTests
      Inherits PrinterTestBase

      <Fact>
      Public Sub LoadShowsThePrintersValues()
         ' The values are saved to the printer before the window opens. They must reach both the
         ' window's device data and the status list on the panel shown first.
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         Dim objPrinter As CStandInPrinter = NewPrinter(objPlugin)
         objPrinter.Device.DeviceData.Address.AbbrCollection(0).Name = "Sales"
         objPrinter.Device.AdminDeviceInfo.PrinterStatus = CPrinterStatus.EDevicePrinterStatus.Offline
         objPrinter.Save()

         Dim objView As FDeviceView = OpenWindow(objPlugin)
         Assert.False(objView.IsDisposed)
         Assert.Equal("Sales", DeviceOf(objView).DeviceData.Address.AbbrCollection(0).Name)
         ' The device information panel that the window shows first lists the printer's status.
         Dim objStatus As ListView = CType(objView.Controls.Find("lstDeviceStatus", True).Single(), ListView)
         Assert.Equal("Offline", objStatus.Items(0).SubItems(1).Text)
      End Sub

      <Fact>
      Public Sub TheWindowsFileCommandsAreMergedIntoTheLaunchersFileMenu()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         NewPrinter(objPlugin)
         ' The launcher's menu bar: its File menu, whose text the window's File menu matches.
         Dim objFile As New ToolStripMenuItem("File")
         objFile.DropDownItems.Add("&Exit")
         Dim objMenu As New MenuStrip()
         objMenu.Items.Add(objFile)

         Dim objView As FDeviceView = OpenWindow(objPlugin, True, objMenu)
         Dim lstItems As List(Of ToolStripItem) = objFile.DropDownItems.Cast(Of ToolStripItem)().ToList()
         For Each strName As String In {"mnuLoadFromDevice", "mnuFileImport", "mnuFileExport", "mnuAuthRestore", "mnuFileClose"}
            ' Each command is looked up in the window by name, and that same item must be found
            ' among the launcher's File menu items.
            Assert.Contains(MenuItem(objView, strName), lstItems)
         Next
      End Sub

      <Fact>
      Public Sub AnEditWrittenIsReadBackByANewLoad()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         Dim objPrinter As CStandInPrinter = NewPrinter(objPlugin)
         ' With a name, an email address and IsEntry set, the first speed dial is a real entry
         ' that the delete can remove.
         With objPrinter.Device.DeviceData.Address.AbbrCollection(0)
            .Name = "Sales"
            .SendConfiguration.AddressInfo.SendMode = "Email"
            .SendConfiguration.AddressInfo.EmailMode.ToInfo = "sales@example.com"
            .IsEntry = True
         End With
         objPrinter.Save()
         Dim objView As FDeviceView = OpenWindow(objPlugin)
         Assert.Equal("Sales", DeviceOf(objView).DeviceData.Address.AbbrCollection(0).Name)

         ' The user deletes the first speed dial in its panel and writes to the printer.
         Dim objTree As TreeView = CType(objView.Controls.Find("treFunc", True).Single(), TreeView)
         ' The node is found by its Tag, not its text, since a node's text can carry an edit mark.
         objTree.SelectedNode = AllNodes(objTree.Nodes).Single(Function(n) CCtrPh10PluginTypes.FunctionTreeNodeType.AddressSpeedDialType.Equals(n.Tag))
         Dim lstAbbr As ListView = CType(objView.Controls.Find("lstAbbr", True).Single(), ListView)
         lstAbbr.Items(0).Selected = True
         ' Answers are queued in the order the dialogs are expected: Yes for the delete, the write
         ' confirmation closed through its btnWrite button, and OK for the message after the
         ' write.
         Using objAnswers As New Global.Tests.Files.DialogAnswers
            objAnswers.Button("Yes")
            objAnswers.Act(Function(f) Press(f, "FWriteConfirm", "btnWrite"))
            objAnswers.Button("OK")
            CType(objView.Controls.Find("btnDelete_Acs", True).Single(), Button).PerformClick()
            CType(objView.Controls.Find("btnWrite_AcsD", True).Single(), Button).PerformClick()
            ' The write does not block the test. The test waits until every queued answer was used
            ' and the window can close again.
            WaitUntil(Function() objAnswers.AllAnswered AndAlso objView.CanClose)
         End Using
         Assert.False(objView.IsDisposed)

         ' A new plugin and window load the printer afresh. The deleted entry must read back as no
         ' longer an entry, with an empty name.
         With DeviceOf(OpenWindow(NewPlugin())).DeviceData.Address.AbbrCollection(0)
            Assert.False(.IsEntry)
            Assert.Equal("", .Name)
         End With
      End Sub

      <Fact>
      Public Sub AReloadShowsWhatThePrinterHoldsNowAndTellsTheHost()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         NewPrinter(objPlugin)
         Dim objView As FDeviceView = OpenWindow(objPlugin)
         ' Someone else changes the printer meanwhile.
         Dim objPrinter As CStandInPrinter = CStandInPrinter.Open(objPlugin.TargetDeviceManagementInfo)
         objPrinter.Device.DeviceData.Address.AbbrCollection(0).Name = "Support"
         objPrinter.Save()
         ' Notifications from the first opening are cleared, so only those of the reload are
         ' checked.
         myNotified.Clear()

         LoadFromPrinter(objView)
         Assert.Equal("Support", DeviceOf(objView).DeviceData.Address.AbbrCollection(0).Name)
         Assert.NotEmpty(myNotified)
         ' The reload must tell the host a last access date for the Device function that is set,
         ' not left at Date.MinValue.
         Assert.NotEqual(Date.MinValue, myNotified.Last().LoadConfigList.ItemByFunction(DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.CEnumDefine.EFunction.Device).LastAccessDate)
      End Sub

      <Fact>
      Public Sub ClosingTheWindowTellsTheHost()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         NewPrinter(objPlugin)
         Dim lstClosed As New List(Of String)
         AddHandler objPlugin.PluginClosed, Sub(s, strMac, strHost) lstClosed.Add(strHost)
         Dim objView As FDeviceView = OpenWindow(objPlugin)
         Dim blnExit As Boolean = False
         AddHandler CType(objView, pluginAction).OnExit, Sub(s, e) blnExit = True

         ' With nothing edited, ConfirmQuit allows the close.
         Assert.True(CType(objView, pluginAction).ConfirmQuit())
         ' Nothing was edited: the window closes without asking.
         Using objAnswers As New Global.Tests.Files.DialogAnswers
            ' No is queued only to catch a question. AllAnswered staying False shows that the
            ' close asked nothing.
            objAnswers.Button("No")
            objView.Close()
            Assert.False(objAnswers.AllAnswered)
         End Using
         ' The close must raise PluginClosed once, with the printer's host address, and also raise
         ' OnExit.
         Assert.Equal({"127.0.0.1"}, lstClosed)
         Assert.True(blnExit)
      End Sub

      <Fact>
      Public Sub CancellingTheFirstLoadStopsItAndClosesTheWindowWithTheCancelStatus()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         NewPrinter(objPlugin)
         Dim lstClosed As New List(Of String)
         AddHandler objPlugin.PluginClosed, Sub(s, strMac, strHost) lstClosed.Add(strHost)
         ' The printer takes five seconds for the load: time to cancel it.
         Environment.SetEnvironmentVariable(CStandInPrinter.STEP_VARIABLE, "500")
         ' The step variable is set before OpenWindow is called with False. The waits below rely
         ' on the window being back while the load still runs.
         Dim objView As FDeviceView = OpenWindow(objPlugin, False)
         Dim strStatus As String = Nothing
         ' The status is kept only from the access event that marks the end, so earlier progress
         ' events do not overwrite it.
         AddHandler CType(objView, pluginAction).OnAccess, Sub(s, e) If e.IsEnd Then strStatus = e.AccessInfo.GetValueAsString("Status")

         ' The cancel button comes on once the printer has reported 30 % of the load.
         Dim btnCancel As Button = CType(objView.Controls.Find("btnCancel_AcsD", True).Single(), Button)
         WaitUntil(Function() btnCancel.Enabled)
         btnCancel.PerformClick()
         WaitUntil(Function() objView.IsDisposed)
         ' The cancel must end with these status and error-level values. The window closes, the
         ' host hears the close once, and the window keeps no device data.
         Assert.Equal("66", strStatus)
         Assert.Equal("E", CType(objView, pluginAction).GetLastErrorLevel())
         Assert.Equal({"127.0.0.1"}, lstClosed)
         Assert.Null(DeviceOf(objView))
         ' The printer's access ended with the cancel code, not with a finished load.
         Dim strLog As String = Directory.GetFiles(objPlugin.LogFolderPath, "SdkLibV511s.log", SearchOption.AllDirectories).Single()
         ' The last log line ends with the load-cancel error name followed by " 0".
         Assert.EndsWith(CSdkSequence.ESDKLIBERROR.esdklibDeviceLoadCancel.ToString() & " 0", File.ReadAllLines(strLog).Last())
      End Sub

      <Fact>
      Public Sub ThePageNameAndPrefixSuffixPanelsAreReachedFromTheTree()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         Dim objPrinter As CStandInPrinter = NewPrinter(objPlugin)
         With objPrinter.Device.DeviceData
            .Address.ProgramPageNameInf.ProgramPageNameList(1).Name = "Floor2"
            .DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList(0).Prefix = "0123"
            ' A printer of the prefix/suffix system connection, with its hard disk.
            .DeviceAdminSetting.DeviceDetailInfo.SystemConnection.IsPrefixSuffix = True
            .DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled = True
         End With
         objPrinter.Save()
         Dim objView As FDeviceView = OpenWindow(objPlugin)

         ' The page name set on list entry 1 must appear in row 1 of the title list.
         Dim lstPageName As ListView = ShowPanel(Of ListView)(objView, CCtrPh10PluginTypes.FunctionTreeNodeType.AddressPageName, "lstTitle")
         Assert.Contains("Floor2", Texts(lstPageName.Items(1)))
         Dim lstPrefixSuffix As ListView = ShowPanel(Of ListView)(objView, CCtrPh10PluginTypes.FunctionTreeNodeType.AddressPrefixSuffixType, "lstPrefixSuffix")
         ' The prefix set on the first scan prefix entry must appear in the first row of the
         ' prefix/suffix list.
         Assert.Contains("0123", Texts(lstPrefixSuffix.Items(0)))
      End Sub

      <Fact>
      Public Sub ThePrefixSuffixNodeShowsASuffixErrorBesideAnEditedPrefix()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         Dim objPrinter As CStandInPrinter = NewPrinter(objPlugin)
         With objPrinter.Device.DeviceData.DeviceAdminSetting.DeviceDetailInfo
            .SystemConnection.IsPrefixSuffix = True
            .LoadingOption.Hdd.IsInstalled = True
         End With
         objPrinter.Save()
         Dim objView As FDeviceView = OpenWindow(objPlugin)

         ' A prefix edited and a suffix in error, and the tree brought up to date as the panel does.
         With DeviceOf(objView).DeviceData.DeviceAdminSetting.PermanentSetting.Scan
            .PrefixSettingList(0).EditFlag = CEnumDefine.EEditFlag.Edit
            .SuffixSettingList(1).EditFlag = CEnumDefine.EEditFlag.Error
         End With
         ' The parameter info is a private field, read through reflection, so the tree can be
         ' updated with the edited flags just as a panel does it.
         Dim objInfo As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.CParameterInfo = CType(GetType(FDeviceView).GetField("m_ParameterInfo", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(objView), DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.CParameterInfo)
         objInfo.UpdateTree(DeviceOf(objView), False, False)

         Dim objTree As TreeView = CType(objView.Controls.Find("treFunc", True).Single(), TreeView)
         Dim objNode As TreeNode = AllNodes(objTree.Nodes).Single(Function(n) CCtrPh10PluginTypes.FunctionTreeNodeType.AddressPrefixSuffixType.Equals(n.Tag))
         ' The node's text must carry the error mark in parentheses, even though the prefix entry
         ' is only marked as edited.
         Assert.Contains("(" & Library.CResource.GetResource("EditMode_Error", "", "") & ")", objNode.Text)
      End Sub

      <Fact>
      Public Sub AProhibitionLockChangedInItsPanelIsWrittenToThePrinter()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         NewPrinter(objPlugin)
         Dim objView As FDeviceView = OpenWindow(objPlugin)

         ' The prohibition panel is reached from the tree; the job deletion lock is set to Prohibition.
         Dim ctlLock As Control = ShowPanel(Of Control)(objView, CCtrPh10PluginTypes.FunctionTreeNodeType.AuthProhibitionSetting, "ctlDeleteJobLock")
         ' Index 1 of the lock's combo is the choice that the write then sends to the printer.
         CType(ctlLock.Controls.Find("cmbData", False).Single(), ComboBox).SelectedIndex = 1
         WriteToPrinter(objView)

         ' The printer is reopened with the plugin's CryptoKey, and the job deletion lock must
         ' read "True".
         Dim objPrinter As CStandInPrinter = CStandInPrinter.Open(objPlugin.TargetDeviceManagementInfo, objPlugin.CryptoKey)
         Assert.Equal("True", objPrinter.Device.DeviceData.DeviceAdminSetting.PermanentSetting.OperationLevel.DeleteJobLock)
      End Sub

      <Fact>
      Public Sub SuperRestoreAtOpenWritesAnExportedBackupToThePrinter()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         Dim objPrinter As CStandInPrinter = NewPrinter(objPlugin)
         ' A backup of the printer with one more user, saved as export-all saves it.
         Dim objBackup As DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice = objPrinter.Read()
         Dim objUser As New DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.CUserInfo
         objUser.AuthUserSetting.UserName = "carol"
         objBackup.DeviceDataB02.Authentication.UserCollection.Add(objUser)
         Dim strBackup As String = Path.Combine(myFolder, "backup.dat")
         ' The backup is written with a copy of the management info and the plugin's key. Enable
         ' and FileName then make the next OpenWindow restore that file.
         Assert.True(MainControl.CLocalFileConctol.ExportToFile(objBackup, objPlugin.TargetDeviceManagementInfo.Copy(), strBackup, objPlugin.CryptoKey))
         objPlugin.TargetDeviceManagementInfo.SuperRestoreInfo.Enable = True
         objPlugin.TargetDeviceManagementInfo.SuperRestoreInfo.FileName = strBackup

         Dim objView As FDeviceView
         ' A failed restore reports an error (pressed here) and gives no window.
         Using objAnswers As New Global.Tests.Files.DialogAnswers
            ' OK is queued for a message shown while the window opens.
            objAnswers.Button("OK")
            objView = OpenWindow(objPlugin)
         End Using

         objPrinter = CStandInPrinter.Open(objPlugin.TargetDeviceManagementInfo, objPlugin.CryptoKey)
         ' Afterwards both the printer and the window's device data must end their user list with
         ' "carol", the user added to the backup.
         Assert.Equal("carol", objPrinter.Device.DeviceData.Authentication.UserCollection.Cast(Of DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.CUserInfo)().Last().AuthUserSetting.UserName)
         Assert.Equal("carol", DeviceOf(objView).DeviceData.Authentication.UserCollection.Cast(Of DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.CUserInfo)().Last().AuthUserSetting.UserName)
      End Sub

      <Fact>
      Public Sub TheSmtpReceivePanelIsReachedFromTheTreeAndShownAgainAfterAWrite()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         NewPrinter(objPlugin)
         Dim objView As FDeviceView = OpenWindow(objPlugin)
         Dim ctlPort As Control = ShowPanel(Of Control)(objView, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminEmailSmtpSettingType, "ctlMlRcvSmtpPortNo")
         ' The port is set through the PsaInputText's Text, and the write must store it in the
         ' printer's SMTP receive setting.
         ctlPort.Controls.Find("txtData", True).OfType(Of PsaInputText)().Single().Text = "2525"
         WriteToPrinter(objView)
         Assert.Equal("2525", CStandInPrinter.Open(objPlugin.TargetDeviceManagementInfo).Device.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceiveSmtp.PortNo)

         ' The panel as the window builds it again after the write.
         ctlPort = ShowPanel(Of Control)(objView, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminEmailSmtpSettingType, "ctlMlRcvSmtpPortNo")
         Assert.Equal("2525", ctlPort.Controls.Find("txtData", True).OfType(Of PsaInputText)().Single().Text)
      End Sub

   End Class
End Namespace
