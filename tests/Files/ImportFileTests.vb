Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin
Imports PluginGui = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Main.Controls
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.MainControl
Imports DRADEVIO.bt.psa.v4.SdkLibV511s.ComSequence

Namespace Files
   ''' <summary>
   ''' "Import speed dials from a file" and "from an old device's file" as the File menu runs them
   ''' (CFileAccess through the window to the host's import libraries): the entries of the file
   ''' fill the empty slots, the options asked for (FFileImportOptionSetting) go into the entries,
   ''' and a file with a bad line is reported and adds nothing.
   ''' </summary>
   Public Class ImportFileTests
      Implements IDisposable

      ''' <summary>
      ''' xUnit builds a new instance for each test, so every test gets its own temporary file,
      ''' named with a fresh GUID so that runs never share one; Dispose deletes it.
      ''' </summary>
      Private ReadOnly myFile As String = Path.Combine(Path.GetTempPath(), "FilesImport_" & Guid.NewGuid().ToString("N") & ".txt")
      Private ReadOnly myDevice As New CDevice
      Private ReadOnly myAccess As CFileAccess

      Public Sub New()
         ' The definition tables and the speed-dial validator are set up before the device and the
         ' window are built, so that each test starts from the same state.
         Global.Tests.Define.DefinitionFilesTests.InitDefinitions()
         Validater.InitAddress_Abbr(False)
         myDevice.DeviceData.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.MarketArea = "Japan"
         ' Five empty slots numbered "1" to "5". Each is marked EmptyCanPaste, which is the flag
         ' the tests read to tell a slot the import left alone from one it filled (Add).
         For intNo As Integer = 1 To 5
            Dim objAbbr As New Device.Address.CAbbr
            objAbbr.AbbrNo = intNo.ToString()
            objAbbr.EditFlag = CEnumDefine.EEditFlag.EmptyCanPaste
            myDevice.DeviceData.Address.AbbrCollection.Add(objAbbr)
         Next
         Dim objInfo As New CDeviceManagementInfo
         Dim objPlugin As New CCtrPh10Plugin
         ' CFileAccess is built on a window of a fresh plugin and a CParameterInfo that carries
         ' myDevice, so each LoadAbbr call in the tests writes its entries into myDevice's address
         ' book.
         myAccess = New CFileAccess(New PluginGui.Main.FDeviceView(objPlugin), _
                                    New PluginGui.CParameterInfo(objInfo, "Title", "", "", myDevice), DateTime.Now.ToString())
      End Sub

      ''' <summary>
      ''' Only the tests that import write the file, so the delete runs only when the file exists.
      ''' </summary>
      Public Sub Dispose() Implements IDisposable.Dispose
         If File.Exists(myFile) Then File.Delete(myFile)
      End Sub

      ''' <summary>
      ''' Writes the lines as the file, then queues one answer that types its path into the open
      ''' dialog. The result is the message key that LoadAbbrFromFile returns, an empty string on
      ''' success. The return value is taken before the Using block stops the timer and disposes the
      ''' dialogs.
      ''' </summary>
      Private Function Import(ByVal ParamArray aryLines As String()) As String
         File.WriteAllLines(myFile, aryLines)
         Using objAnswers As New DialogAnswers
            objAnswers.FileName(myFile)
            Return myAccess.LoadAbbrFromFile(0, 0, myDevice, 0)
         End Using
      End Function

      ''' <summary>
      ''' The same as Import, but it runs the old-device import, which reads its own mixed-case
      ''' column headers.
      ''' </summary>
      Private Function ImportOldDeviceFile(ByVal ParamArray aryLines As String()) As String
         File.WriteAllLines(myFile, aryLines)
         Using objAnswers As New DialogAnswers
            objAnswers.FileName(myFile)
            Return myAccess.LoadAbbrFromOldDeviceFile(0, 0, myDevice, 0)
         End Using
      End Function

      <Fact>
      Public Sub TheFilesEntriesFillTheEmptySlots()
         ' The header row names the columns, and each row after it is one entry, separated by
         ' tabs; an empty result means the load succeeded.
         Assert.Equal("", Import("NAME" & vbTab & "SENDMODE" & vbTab & "EMAIL", _
                                 "Sales" & vbTab & "EMAIL" & vbTab & "sales@example.com", _
                                 "Support" & vbTab & "EMAIL" & vbTab & "support@example.com"))

         With myDevice.DeviceData.Address
            ' The rows fill the empty slots in order: Sales lands in slot 0 and keeps that slot's
            ' number "1", Support lands in slot 1 marked Add, and slot 2 is still untouched.
            Assert.Equal("Sales", .AbbrCollection(0).Name)
            Assert.Equal("1", .AbbrCollection(0).AbbrNo)
            Assert.Equal("support@example.com", .AbbrCollection(1).SendConfiguration.AddressInfo.EmailMode.ToInfo)
            Assert.Equal(CEnumDefine.EEditFlag.Add, .AbbrCollection(1).EditFlag)
            Assert.Equal(CEnumDefine.EEditFlag.EmptyCanPaste, .AbbrCollection(2).EditFlag)
         End With
      End Sub

      <Fact>
      Public Sub AFileWithABadLineIsReportedAndAddsNothing()
         ' The second row is valid, but the third has a send mode the import does not know, so the
         ' whole file is refused with Message_FailedFileFormat.
         Assert.Equal("Message_FailedFileFormat", Import("NAME" & vbTab & "SENDMODE" & vbTab & "EMAIL", _
                                                         "Sales" & vbTab & "EMAIL" & vbTab & "sales@example.com", _
                                                         "Broken" & vbTab & "NOSUCHMODE" & vbTab & "x"))

         ' Every slot is checked, because even the valid Sales row must not be kept: the import
         ' adds either all of the rows or none of them.
         For Each objAbbr As Device.Address.CAbbr In myDevice.DeviceData.Address.AbbrCollection
            Assert.Equal(CEnumDefine.EEditFlag.EmptyCanPaste, objAbbr.EditFlag)
            Assert.Equal("", objAbbr.Name)
         Next
      End Sub

      <Fact>
      Public Sub AnOldDeviceFilesEntriesFillTheEmptySlotsAndABadLineIsRefused()
         ' For an old device's file, the row with an unknown send mode is reported as
         ' Message_FailedDataLoad, not as a format failure.
         Assert.Equal("Message_FailedDataLoad", ImportOldDeviceFile("Name" & vbTab & "SendMode" & vbTab & "EmailAddress", _
                                                                   "Sales" & vbTab & "Email" & vbTab & "sales@example.com", _
                                                                   "Broken" & vbTab & "Telex" & vbTab & "x"))
         ' Slot 0 is still empty, so the valid Sales row that came before the bad one was dropped.
         Assert.Equal(CEnumDefine.EEditFlag.EmptyCanPaste, myDevice.DeviceData.Address.AbbrCollection(0).EditFlag)

         ' Loading into the same device again works and fills slot 0, which shows that the failed
         ' run left the slots as they were.
         Assert.Equal("", ImportOldDeviceFile("Name" & vbTab & "SendMode" & vbTab & "EmailAddress", _
                                              "Sales" & vbTab & "Email" & vbTab & "sales@example.com"))
         With myDevice.DeviceData.Address.AbbrCollection(0)
            Assert.Equal("Sales", .Name)
            Assert.Equal("sales@example.com", .SendConfiguration.AddressInfo.EmailMode.ToInfo)
            Assert.Equal(CEnumDefine.EEditFlag.Add, .EditFlag)
         End With
      End Sub

      <Fact>
      Public Sub TheOptionsChosenForFtpEntriesGoIntoThemAndACancelAddsNothing()
         ' Scanning is marked as supported on the device before the FTP row is imported.
         myDevice.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.Scan = "True"
         ' The file gives only the FTP server's address; the passive and proxy options come from
         ' the option dialog.
         File.WriteAllLines(myFile, {"NAME" & vbTab & "SENDMODE" & vbTab & "FTP_ADDRESS", "Scans" & vbTab & "FTP" & vbTab & "ftp.example.com"})
         ' The option dialog (FFileImportOptionSetting) asks for what the file does not carry: passive mode on.
         Using objAnswers As New DialogAnswers
            objAnswers.FileName(myFile)
            ' The queue is served in order: the file name, then this answer, then OK. This answer
            ' returns False until the option dialog is on top, and it only ticks the passive box;
            ' the queued Button("OK") then closes the dialog.
            objAnswers.Act(Function(objForm As Form)
                              If objForm.Name <> "FFileImportOptionSetting" Then Return False
                              CType(objForm.Controls.Find("chkFtpPASV_Acs", True)(0), CheckBox).Checked = True
                              Return True
                           End Function)
            objAnswers.Button("OK")
            ' An empty result and an empty queue show that the open dialog, the option dialog and
            ' its OK were all answered.
            Assert.Equal("", myAccess.LoadAbbrFromFile(0, 0, myDevice, 0))
            Assert.True(objAnswers.AllAnswered)
         End Using
         ' The address comes from the file and passive mode from the dialog, while proxy, which
         ' was never ticked, stays off.
         With myDevice.DeviceData.Address.AbbrCollection(0).SendConfiguration.AddressInfo
            Assert.Equal("ftp.example.com", .FtpServerMode.Address)
            Assert.True(.FtpServerMode.IsPassive)
            Assert.False(.FtpServerMode.IsProxy)
         End With

         Using objAnswers As New DialogAnswers
            objAnswers.FileName(myFile)
            ' The second run accepts the option dialog unchanged as soon as it is on top and then
            ' presses Cancel.
            objAnswers.Act(Function(objForm As Form) objForm.Name = "FFileImportOptionSetting")
            objAnswers.Button("Cancel")
            Assert.Equal("Message_CancelDataLoad", myAccess.LoadAbbrFromFile(0, 0, myDevice, 0))
            Assert.True(objAnswers.AllAnswered)
         End Using
         ' Slot 1, the first empty slot after the first run filled slot 0, is still EmptyCanPaste,
         ' so the cancel added nothing.
         Assert.Equal(CEnumDefine.EEditFlag.EmptyCanPaste, myDevice.DeviceData.Address.AbbrCollection(1).EditFlag)
      End Sub

   End Class

   ''' <summary>
   ''' "Import from a file" in the window on the printer stand-in, choosing a device file or a
   ''' backup that the window's export of all settings made: the speed dials the file holds fill
   ''' the empty slots, are written and read back.
   ''' </summary>
   Public Class ImportDeviceFileTests
      Inherits Global.Tests.Main.PrinterTestBase

      ''' <summary>Imports the file on the speed-dial panel and checks that its two speed dials Sales and Support come in from slot intFirst on, are written and read back.</summary>
      Private Sub ImportWriteAndReadBack(ByVal objPlugin As CCtrPh10Plugin, ByVal objView As PluginGui.Main.FDeviceView, ByVal strFile As String, ByVal intFirst As Integer)
         ' The speed-dial list panel is shown before the menu is clicked, so the import runs with
         ' that panel in view.
         ShowPanel(Of ListView)(objView, CCtrPh10PluginTypes.FunctionTreeNodeType.AddressSpeedDialType, "lstAbbr")
         Using objAnswers As New DialogAnswers
            objAnswers.FileName(strFile)
            ' Only a file name is queued, and AllAnswered confirms that the open dialog took it.
            MenuItem(objView, "mnuFileImportFromFile").PerformClick()
            Assert.True(objAnswers.AllAnswered)
         End Using
         With DeviceOf(objView).DeviceData.Address
            ' Counting from intFirst, the slots hold the file's two entries and then one slot that
            ' stays empty.
            Assert.Equal(New String() {"Sales", "Support", ""}, .AbbrCollection.Skip(intFirst).Take(3).Select(Function(a) a.Name).ToArray())
            Assert.Equal(CEnumDefine.EEditFlag.Add, .AbbrCollection(intFirst + 1).EditFlag)
            Assert.Equal(CEnumDefine.EEditFlag.EmptyCanPaste, .AbbrCollection(intFirst + 2).EditFlag)
         End With
         ' The imported entries count as unsaved changes, which is why Write is enabled.
         Assert.True(CType(objView.Controls.Find("btnWrite_AcsD", True).Single(), Button).Enabled)

         ' After the write, a new window reads the printer again and must show the same three
         ' names.
         WriteToPrinter(objView)
         With DeviceOf(OpenWindow(objPlugin)).DeviceData.Address
            Assert.Equal(New String() {"Sales", "Support", ""}, .AbbrCollection.Skip(intFirst).Take(3).Select(Function(a) a.Name).ToArray())
         End With
      End Sub

      <Fact>
      Public Sub TheSpeedDialsOfADeviceFileComeInWithoutItsEmptySlots()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         ' A local device file of a new device with two speed dials, as the window writes it.
         Dim objFile As CDevice = NewPrinter(objPlugin).Read()
         ImportAllTests.SetAbbr(objFile.DeviceData.Address.AbbrCollection(0), "Sales")
         ImportAllTests.SetAbbr(objFile.DeviceData.Address.AbbrCollection(1), "Support")
         ' The device file is written with the plugin's own key into myFolder under the name
         ' device.bin, and the call returns True when it succeeds.
         Assert.True(CLocalFileConctol.WriteToLocalFile(objFile, New CDeviceManagementInfo With {.LocalFileName = "device.bin"}, myFolder & Path.DirectorySeparatorChar, objPlugin.CryptoKey, False))

         ' Slot 2 of the device file is empty and does not come in, so the two entries land in
         ' slots 0 and 1.
         ImportWriteAndReadBack(objPlugin, OpenWindow(objPlugin), Path.Combine(myFolder, "device.bin"), 0)
      End Sub

      <Fact>
      Public Sub TheSpeedDialsOfABackupOfAllSettingsComeIn()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         Dim objPrinter As CStandInPrinter = NewPrinter(objPlugin)
         ' The printer itself holds Sales and Support, so the backup made from it carries them
         ' too.
         ImportAllTests.SetAbbr(objPrinter.Device.DeviceData.Address.AbbrCollection(0), "Sales")
         ImportAllTests.SetAbbr(objPrinter.Device.DeviceData.Address.AbbrCollection(1), "Support")
         objPrinter.Save()
         Dim objView As PluginGui.Main.FDeviceView = OpenWindow(objPlugin)
         Dim strFile As String = Path.Combine(myFolder, "backup.bin")
         Using objAnswers As New DialogAnswers
            objAnswers.FileName(strFile)
            ' The export asks for a file name and a key, and then shows a message box that OK
            ' closes.
            objAnswers.CryptoKey(objPlugin.CryptoKey)
            objAnswers.Button("OK")
            MenuItem(objView, "mnuFileExportAll").PerformClick()
            Assert.True(objAnswers.AllAnswered)
         End Using

         ' The backup's two speed dials come in after the two the printer holds.
         ImportWriteAndReadBack(objPlugin, objView, strFile, 2)
      End Sub

   End Class
End Namespace
