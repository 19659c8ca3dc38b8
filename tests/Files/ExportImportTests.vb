Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.MainControl
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Main.FileIO
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Main
Imports DRADEVIO.bt.psa.v4.SdkLibV511s.ComSequence

Namespace Files
   ''' <summary>
   ''' "Save all to a file" and "load all address settings" / the authentication restore, as
   ''' CFileExportAll and CFileImport do them once the file and its key are chosen: the round trip
   ''' keeps the address book, a wrong key is refused, and a backup that does not
   ''' fit the device is reported.
   ''' </summary>
   Public Class ExportImportTests
      Implements IDisposable

      Private ReadOnly myFile As String = Path.Combine(Path.GetTempPath(), "FilesExport_" & Guid.NewGuid().ToString("N") & ".bin")
      Private ReadOnly myInfo As New CDeviceManagementInfo

      Public Sub New()
         myInfo.HostAddress = "127.0.0.1"
         myInfo.ModelName = "Model A"
         myInfo.FWVersion = "1.0"
      End Sub

      Public Sub Dispose() Implements IDisposable.Dispose
         If File.Exists(myFile) Then File.Delete(myFile)
      End Sub

      ''' <summary>A device as read from the printer: its data in all three buffers.</summary>
      Private Shared Function NewDevice(ByVal ParamArray aryNames As String()) As CDevice
         Dim objDevice As New CDevice
         For intIndex As Integer = 0 To aryNames.Length - 1
            Dim objAbbr As New Device.Address.CAbbr
            objAbbr.AbbrNo = (intIndex + 1).ToString()
            objAbbr.Name = aryNames(intIndex)
            objAbbr.SendConfiguration.AddressInfo.SendMode = "Email"
            objAbbr.SendConfiguration.AddressInfo.EmailMode.ToInfo = aryNames(intIndex).ToLower() & "@example.com"
            objDevice.DeviceDataB02.Address.AbbrCollection.Add(objAbbr)
         Next
         objDevice.DeviceData = objDevice.DeviceDataB02.Copy()
         objDevice.DeviceDataB01 = objDevice.DeviceDataB02.Copy()
         Return objDevice
      End Function

      <Fact>
      Public Sub TheAddressBookComesBackFromTheExportedFile()
         Dim objDevice As CDevice = NewDevice("Sales", "Support")
         ' Unsaved edits are not exported: the file holds the data as last read.
         objDevice.DeviceData.Address.AbbrCollection(0).Name = "Edited"
         Using objAnswers As New DialogAnswers
            objAnswers.FileName(myFile)
            objAnswers.CryptoKey("secret")
            Assert.True(New CFileExportAll(Nothing).Execute(objDevice, myInfo, "", "Title"))
            Assert.True(objAnswers.AllAnswered)
         End Using
         Assert.Equal("", myInfo.FWVersion)

         Dim objImport As New CFileImport(Nothing)
         Dim objResult As CDevice = Nothing
         Using objAnswers As New DialogAnswers
            objAnswers.FileName(myFile)
            objAnswers.CryptoKey("secret")
            Assert.True(objImport.ExecuteImportAddress(objResult, myInfo, "", DateTime.Now.ToString()))
         End Using
         For Each objData As Device.CDeviceData In New Device.CDeviceData() {objResult.DeviceData, objResult.DeviceDataB01, objResult.DeviceDataB02}
            Assert.Equal(2, objData.Address.AbbrCollection.Count)
            Assert.Equal("Sales", objData.Address.AbbrCollection(0).Name)
            Assert.Equal("support@example.com", objData.Address.AbbrCollection(1).SendConfiguration.AddressInfo.EmailMode.ToInfo)
         Next
         ' The buffers are copies, not one object.
         Assert.NotSame(objResult.DeviceData.Address, objResult.DeviceDataB02.Address)
      End Sub

      <Fact>
      Public Sub AKeyNotConfirmedIsNotExported()
         Using objAnswers As New DialogAnswers
            objAnswers.FileName(myFile)
            objAnswers.CryptoKey("secret", "other")
            objAnswers.Button("OK")
            objAnswers.Button("Cancel")
            Dim objExport As New CFileExportAll(Nothing)
            Assert.False(objExport.Execute(NewDevice("Sales"), myInfo, "", "Title"))
            Assert.True(objExport.UserCancel)
            Assert.True(objAnswers.AllAnswered)
         End Using
         Assert.False(File.Exists(myFile))
      End Sub

      <Fact>
      Public Sub TheAuthRestoreChecksTheBackupAgainstTheDevice()
         Dim objBackup As CDevice = NewDevice("Sales")
         With objBackup.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
            .DeviceAuthMethod = "CardAuth"
            .CardAuthSetting.CardType = "Felica"
         End With
         Assert.True(CLocalFileConctol.ExportToFile(objBackup, myInfo, myFile, "secret"))
         Dim objImport As New CFileImport(Nothing)
         Dim objResult As CDevice = Nothing

         ' The same card reader: restored, nothing to warn of.
         Dim objDevice As CDevice = NewDevice()
         objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting = objBackup.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.Copy()
         Assert.True(objImport.ImportAuthSetting(myFile, "secret", objResult, objDevice))
         Assert.Equal("Sales", objResult.DeviceDataB02.Address.AbbrCollection(0).Name)
         Assert.True(objImport.CanUseAuthDevice)
         Assert.False(objImport.bDeviceConflict)

         ' Another card type: restored, the conflict reported to the wizard.
         objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType = "Mifare"
         Assert.True(objImport.ImportAuthSetting(myFile, "secret", objResult, objDevice))
         Assert.True(objImport.bDeviceConflict)

         ' A device with an HDD the backup lacked: refused.
         objDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled = True
         objResult = Nothing
         Assert.False(objImport.ImportAuthSetting(myFile, "secret", objResult, objDevice))
         Assert.True(objImport.bOptionConflict)
         Assert.Null(objResult)

         ' A device in high security: refused.
         objDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled = False
         objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security.SecurityLevel = "High"
         Assert.False(objImport.ImportAuthSetting(myFile, "secret", objResult, objDevice))
         Assert.True(objImport.OnSecurity)
         Assert.False(objImport.bOptionConflict)
      End Sub

   End Class

   ''' <summary>
   ''' "Load all address settings" from the window's File menu on the printer stand-in: the
   ''' backup's entries come back marked as added, changed or cleared against what the printer
   ''' holds, so that Write enables and the printer holds the backup's book again.
   ''' </summary>
   Public Class ImportAllTests
      Inherits Global.Tests.Main.PrinterTestBase

      Friend Shared Sub SetAbbr(ByVal objAbbr As Device.Address.CAbbr, ByVal strName As String)
         objAbbr.Name = strName
         objAbbr.SendConfiguration.AddressInfo.SendMode = "Email"
         objAbbr.SendConfiguration.AddressInfo.EmailMode.ToInfo = strName.ToLower() & "@example.com"
         objAbbr.IsEntry = True
      End Sub

      <Fact>
      Public Sub TheBackupsBookIsMarkedAgainstThePrinterAndWritten()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         Dim objPrinter As CStandInPrinter = NewPrinter(objPlugin)
         Dim strFile As String = Path.Combine(myFolder, "backup.bin")
         ' The backup: Sales and Support in the first two slots, a group of both.
         Dim objBackup As CDevice = objPrinter.Read()
         With objBackup.DeviceDataB02.Address
            SetAbbr(.AbbrCollection(0), "Sales")
            SetAbbr(.AbbrCollection(1), "Support")
            .GroupAbbrCollection(0).Name = "Team"
            .GroupAbbrCollection(0).AbbrNoList.Add(.AbbrCollection(0).AbbrNo)
            .GroupAbbrCollection(0).EditFlag = Device.Common.CEnumDefine.EEditFlag.None
         End With
         Assert.True(CLocalFileConctol.ExportToFile(objBackup, objPlugin.TargetDeviceManagementInfo, strFile, "secret"))
         ' The printer meanwhile holds another first entry and a third one.
         SetAbbr(objPrinter.Device.DeviceData.Address.AbbrCollection(0), "Other")
         SetAbbr(objPrinter.Device.DeviceData.Address.AbbrCollection(2), "Extra")
         objPrinter.Save()

         Dim objView As FDeviceView = OpenWindow(objPlugin)
         Dim btnWrite As Button = CType(objView.Controls.Find("btnWrite_AcsD", True).Single(), Button)
         Using objAnswers As New DialogAnswers
            objAnswers.FileName(strFile)
            objAnswers.CryptoKey("secret")
            MenuItem(objView, "mnuFileImportFromFileAll").PerformClick()
            Assert.True(objAnswers.AllAnswered)
         End Using
         With DeviceOf(objView).DeviceData.Address
            Assert.Equal(Device.Common.CEnumDefine.EEditFlag.Edit, .AbbrCollection(0).EditFlag)
            Assert.Equal(Device.Common.CEnumDefine.EEditFlag.Add, .AbbrCollection(1).EditFlag)
            Assert.Equal(Device.Common.CEnumDefine.EEditFlag.Delete, .AbbrCollection(2).EditFlag)
            Assert.Equal(Device.Common.CEnumDefine.EEditFlag.Add, .GroupAbbrCollection(0).EditFlag)
         End With
         Assert.True(btnWrite.Enabled)

         WriteToPrinter(objView)
         With CStandInPrinter.Open(objPlugin.TargetDeviceManagementInfo).Device.DeviceData.Address
            Assert.Equal(New String() {"Sales", "Support", ""}, .AbbrCollection.Take(3).Select(Function(a) a.Name).ToArray())
            Assert.Equal("Team", .GroupAbbrCollection(0).Name)
         End With
      End Sub

   End Class
End Namespace
