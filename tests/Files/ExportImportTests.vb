Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.MainControl
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Main.FileIO
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement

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
End Namespace
