Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin
Imports DRADEVIO.bt.psa.v4.SdkLibV511s.ComSequence
Imports DRADEVIO.bt.psa.v4.SdkLibV511s.ExecutableTask
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement

Namespace Main
   ''' <summary>
   ''' What the host asks of CCtrPh10Plugin without its window: the administrator check on the
   ''' printer, the device models and functions it handles, the market areas, the bulk copy's
   ''' source load and the last access dates it reports; and the window's help.
   ''' </summary>
   Public Class PluginCallsTests
      Inherits PrinterTestBase

      ''' <summary>
      ''' The printer file now holds "secret" while the plug-in still carries the "admin" that
      ''' NewPlugin gave it, so ConfirmAdmin passing only for "secret" shows it checks against the
      ''' printer and not against the plug-in's own setting.
      ''' </summary>
      <Fact>
      Public Sub TheAdministratorCheckTakesOnlyThePrintersPassword()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         Dim objPrinter As CStandInPrinter = NewPrinter(objPlugin)
         objPrinter.AdminPassword = "secret"
         ' Save writes the new password to the printer's file; without it, ConfirmAdmin would
         ' still find the factory password.
         objPrinter.Save()

         Assert.False(objPlugin.ConfirmAdmin("admin", Nothing))
         Assert.True(objPlugin.ConfirmAdmin("secret", Nothing))
         ' A successful check leaves the accepted password in the management info, replacing the
         ' "admin" that NewPlugin put there.
         Assert.Equal("secret", objPlugin.TargetDeviceManagementInfo.AdminInfo.Password)
      End Sub

      <Fact>
      Public Sub TheMarketAreasOfferedAreTheDefinitionFoldersShownByName()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         ' A ComboBox fed through DataSource takes its BindingContext from its parent form, so the
         ' items and SelectedValue work only once the combo sits on a form.
         Using objForm As New Form, objCombo As New ComboBox
            objForm.Controls.Add(objCombo)
            ' Nothing back means the data source was set without an error text.
            Assert.Null(objPlugin.SetMarketAreaDataSource(objCombo))
            ' GetItemText gives the shown text of each item, that is, its display name rather than
            ' the bound value.
            Dim lstItems = objCombo.Items.Cast(Of Object)().Select(Function(o) objCombo.GetItemText(o)).ToList()
            Assert.Equal({"Japan", "North America", "Europe"}, lstItems)
            ' Each item is selected in turn so that SelectedValue gives its bound value, which
            ' must name an existing folder under Define\CtrPh10Plugin.
            For intIndex As Integer = 0 To objCombo.Items.Count - 1
               objCombo.SelectedIndex = intIndex
               ' The value chosen is the market area Validater.Init reads its limits from.
               Assert.True(Directory.Exists(Path.Combine(objPlugin.DataFolderPath, "Define", "CtrPh10Plugin", CStr(objCombo.SelectedValue))))
            Next
         End Using
      End Sub

      <Fact>
      Public Sub TheHostMayRunTheFunctionsThePluginHandlesForEveryModelAndNoExtendedOnes()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         ' Distinct drops enum names that share a value, so each function is asked about once.
         Dim aryFunctions = [Enum].GetValues(GetType(CEnumDefine.EFunction)).Cast(Of CEnumDefine.EFunction)().Distinct().ToList()
         ' The model (sysOid) makes no difference; authentication as a whole, boxes, the OCR dictionary
         ' and box templates are left to other plug-ins.
         For Each strSysOid As String In {"1.3.6.1.4.1.18334.1.1.1.2.1.58.2.1", ""}
            ' Where keeps the order of GetValues, which is by enum value, so this expected list
            ' must follow that order too.
            Assert.Equal(New List(Of CEnumDefine.EFunction) From {CEnumDefine.EFunction.All, CEnumDefine.EFunction.Device, CEnumDefine.EFunction.Address, CEnumDefine.EFunction.Admin,
                          CEnumDefine.EFunction.ManagementFile, CEnumDefine.EFunction.SecurityDetail, CEnumDefine.EFunction.ImageOption,
                          CEnumDefine.EFunction.UserAuthorization, CEnumDefine.EFunction.UserAuthenticate, CEnumDefine.EFunction.AccessRestriction,
                          CEnumDefine.EFunction.HistoryJob},
                         aryFunctions.Where(Function(f) objPlugin.CanOperateFunction(f, strSysOid)).ToList())
            ' No function at all, for either model, goes through the extended call.
            Assert.Empty(aryFunctions.Where(Function(f) objPlugin.CanOperateFunctionEx(f, strSysOid)))
         Next
      End Sub

      <Fact>
      Public Sub TheBulkCopySourceTaskLoadsThePrinterThatWasTheTargetWhenItWasMade()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         Dim objPrinter As CStandInPrinter = NewPrinter(objPlugin)
         ' The first abbreviation is renamed and saved so the loaded copy can be told apart from a
         ' new device.
         objPrinter.Device.DeviceData.Address.AbbrCollection(0).Name = "Sales"
         objPrinter.Save()

         Dim objTask As CBulkCopySourceDeviceLoadTask = CType(objPlugin.GetBulkCopySourceDeviceLoadTask("BulkCopy.log"), CBulkCopySourceDeviceLoadTask)
         ' The host moves the plug-in to another printer before it runs the task.
         objPlugin.TargetDeviceManagementInfo.HostAddress = "another-printer"
         ' The task must still read the printer that was the target when it was made, so the load
         ' succeeds and brings back "Sales".
         objTask.Execute()
         Assert.True(objTask.LoadResult)
         Assert.Equal("Sales", objTask.Device.DeviceData.Address.AbbrCollection(0).Name)
         ' The log lands under the plug-in's LogFolderPath with the name given to the task.
         Assert.True(File.Exists(Path.Combine(objPlugin.LogFolderPath, "BulkCopy.log")))
      End Sub

      <Fact>
      Public Sub HelpInTheWindowReportsAMissingHelpFile()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         ' DialogAnswers answers the dialogs that come up while it is in use; AllAnswered at the
         ' end shows that the expected message box appeared and got its OK.
         Using objView As Form = objPlugin.GetDeviceInfoForm(), objAnswers As New Global.Tests.Files.DialogAnswers
            objView.Show()
            ' The help folder the host names holds no help file.
            objAnswers.Button("OK")
            Dim lnkHelp As LinkLabel = CType(objView.Controls.Find("lnkHelp", True).Single(), LinkLabel)
            ' OnLinkClicked is protected, so it is called through reflection; it raises
            ' LinkClicked as a real click would, here with no particular link.
            GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(lnkHelp, {New LinkLabelLinkClickedEventArgs(Nothing)})
            Assert.True(objAnswers.AllAnswered)
         End Using
      End Sub

      ''' <summary>The plug-in list's file, where GetTargetKeyCollection looks for it: under the program's start folder.</summary>
      Private Shared Function WithPluginList(ByVal strXml As String, ByVal fnRead As Func(Of CDeviceKeyCollection)) As CDeviceKeyCollection
         Dim strFirst As String = Path.Combine(Application.StartupPath, "plugins")
         ' The folder's existence is noted first, so that only a tree this helper made is deleted
         ' afterwards.
         Dim blnMade As Boolean = Not Directory.Exists(strFirst)
         Dim strFolder As String = Path.Combine(strFirst, "PSDA", "runtime", "plugins")
         Directory.CreateDirectory(strFolder)
         Dim strFile As String = Path.Combine(strFolder, "CtrPh10Plugin.xml")
         File.WriteAllText(strFile, strXml)
         Try
            Return fnRead()
         Finally
            ' Finally removes the list even when fnRead throws, so no later test finds a leftover
            ' plug-in list.
            File.Delete(strFile)
            If blnMade Then Directory.Delete(strFirst, True)
         End Try
      End Function

      <Fact>
      Public Sub TheDeviceModelsComeFromThePluginListOrElseTheTwoBuiltInOnes()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         ' Each model entry carries an Id, a firmware version and a display name; the first case
         ' reads them as they are.
         Dim strXml As String =
            "<Plugin><SysObjectIds>" &
            "<SysObjectId Id=""1.3.6.1.4.1.1.1""><FirmwareVersion>5.0</FirmwareVersion><DeviceDisplayName>Model A</DeviceDisplayName></SysObjectId>" &
            "<SysObjectId Id=""1.3.6.1.4.1.1.2""><FirmwareVersion>5.1</FirmwareVersion><DeviceDisplayName>Model B</DeviceDisplayName></SysObjectId>" &
            "</SysObjectIds></Plugin>"

         ' The keys come back in the order of the list, one for each SysObjectId entry.
         Dim objKeys As CDeviceKeyCollection = WithPluginList(strXml, AddressOf objPlugin.GetTargetKeyCollection)
         Assert.Equal({"1.3.6.1.4.1.1.1", "1.3.6.1.4.1.1.2"}, objKeys.Cast(Of CDeviceKey)().Select(Function(k) k.SysObjectId))

         ' A broken list (here: the second model without its firmware version) gives the built-in models.
         objKeys = WithPluginList(strXml.Replace("<FirmwareVersion>5.1</FirmwareVersion>", ""), AddressOf objPlugin.GetTargetKeyCollection)
         ' The whole list is dropped, not only the broken entry: neither of the list's models is
         ' returned.
         Assert.Equal({"1.3.6.1.4.1.18334.1.1.1.2.1.58.2.1", "1.3.6.1.4.1.18334.1.2.1.2.1.58.1.1"}, objKeys.Cast(Of CDeviceKey)().Select(Function(k) k.SysObjectId))
      End Sub

      <Fact>
      Public Sub TheLastAccessIsStampedOnTheLoadedFunctionsAndTheHostHearsOfDeviceOrAdministratorAccess()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         Dim objInfo As CDeviceManagementInfo = objPlugin.TargetDeviceManagementInfo
         ' Authentication is not loaded, so it must keep Date.MinValue after the call.
         objInfo.LoadConfigList.ItemByFunction(CEnumDefine.EFunction.Auth).DoLoad = False

         objPlugin.NotifyLastAccessDate(objInfo)
         With objInfo.LoadConfigList
            ' All loaded functions share one stamp; Device, Admin and Address must therefore be
            ' equal to it.
            Dim dtmStamp As Date = .ItemByFunction(CEnumDefine.EFunction.Device).LastAccessDate
            Assert.NotEqual(Date.MinValue, dtmStamp)
            Assert.Equal(dtmStamp, .ItemByFunction(CEnumDefine.EFunction.Admin).LastAccessDate)
            Assert.Equal(dtmStamp, .ItemByFunction(CEnumDefine.EFunction.Address).LastAccessDate)
            Assert.Equal(Date.MinValue, .ItemByFunction(CEnumDefine.EFunction.Auth).LastAccessDate)
            ' The host gets a copy with the same dates.
            Assert.Equal(objInfo, myNotified.Single())
            Assert.NotSame(objInfo, myNotified.Single())
         End With

         ' A local file is no device access: with only the address book and authentication loaded,
         ' they are stamped and the host hears of their new dates.
         myNotified.Clear()
         ' With local file management, Device is loaded but is not stamped, because no device was
         ' accessed.
         objInfo = New CDeviceManagementInfo With {.IsLocalFileManagement = True}
         For Each eFunc As CEnumDefine.EFunction In {CEnumDefine.EFunction.Device, CEnumDefine.EFunction.Address, CEnumDefine.EFunction.Admin, CEnumDefine.EFunction.Auth}
            objInfo.LoadConfigList.Add(New CLoadConfig With {.FunctionKind = eFunc, .DoLoad = eFunc <> CEnumDefine.EFunction.Admin})
         Next
         objPlugin.NotifyLastAccessDate(objInfo)
         With objInfo.LoadConfigList
            Assert.Equal(Date.MinValue, .ItemByFunction(CEnumDefine.EFunction.Device).LastAccessDate)
            Assert.NotEqual(Date.MinValue, .ItemByFunction(CEnumDefine.EFunction.Address).LastAccessDate)
            Assert.NotEqual(Date.MinValue, .ItemByFunction(CEnumDefine.EFunction.Auth).LastAccessDate)
         End With
         ' Address and authentication get their new dates, and the host is told once.
         Assert.Single(myNotified)

         myNotified.Clear()
         ' Loading the administrator settings as well adds their stamp, but the host is still told
         ' only once.
         objInfo.LoadConfigList.ItemByFunction(CEnumDefine.EFunction.Admin).DoLoad = True
         objPlugin.NotifyLastAccessDate(objInfo)
         Assert.NotEqual(Date.MinValue, objInfo.LoadConfigList.ItemByFunction(CEnumDefine.EFunction.Admin).LastAccessDate)
         Assert.Single(myNotified)
      End Sub

   End Class
End Namespace
