Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.MainControl
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement

Namespace Files
   ''' <summary>
   ''' The local-management file as the host's SaveLocalFile creates it and the window loads and
   ''' writes it (CLocalFileConctol, as CMfpLoadControl and CMfpWriteControl call it): made from defaults, opened only with its key,
   ''' re-saved under another key, written back with the user's edits.
   ''' </summary>
   Public Class LocalFileTests
      Implements IDisposable

      ''' <summary>
      ''' Each test instance gets its own folder under the temp path, named with a fresh GUID, so
      ''' tests never share files; the trailing separator lets NewLocalFile and the re-save test
      ''' build file paths by plain concatenation.
      ''' </summary>
      Private ReadOnly myFolder As String = Path.Combine(Path.GetTempPath(), "FilesTests_" & Guid.NewGuid().ToString("N")) & Path.DirectorySeparatorChar
      Private ReadOnly myInfo As New CDeviceManagementInfo
      Private ReadOnly myPlugin As New CCtrPh10Plugin

      Public Sub New()
         ' The folder must exist before SaveLocalFile writes into it; Dispose removes it again
         ' with everything the test wrote.
         Directory.CreateDirectory(myFolder)
         myInfo.HostAddress = "127.0.0.1"
         myInfo.MacAddress = "00:11:22:33:44:55"
         myInfo.ModelName = "Model A"
         myInfo.MarketArea = "Japan"
         myInfo.IsLocalFileManagement = True
         myInfo.LocalFileName = "device.bin"
         ' The plugin saves for this info, so the model name and market area set above are what
         ' the first test expects to read back from the new file.
         myPlugin.TargetDeviceManagementInfo = myInfo
         myPlugin.HelpFolderPath = ""
      End Sub

      Public Sub Dispose() Implements IDisposable.Dispose
         ' The recursive delete also removes the copy that the re-save test writes beside the
         ' original.
         Directory.Delete(myFolder, True)
      End Sub

      ''' <summary>
      ''' Empty source path and source key make SaveLocalFile build the file from defaults; the
      ''' re-save test passes an existing file and its key in those two places instead. The assert
      ''' stops a test at once if creating fails.
      ''' </summary>
      Private Function NewLocalFile(ByVal strKey As String) As String
         Dim strFile As String = myFolder & myInfo.LocalFileName
         Assert.True(myPlugin.SaveLocalFile("", "", strFile, strKey))
         Return strFile
      End Function

      <Fact>
      Public Sub ANewFileHoldsTheDefaultsAndOpensOnlyWithItsKey()
         ' The returned path is not needed here, because LoadLocalFile finds the file through the
         ' folder and the info's LocalFileName.
         NewLocalFile("key-1")

         Dim objDevice As CDevice = CLocalFileConctol.LoadLocalFile(myFolder, myInfo, "key-1")
         Assert.NotNull(objDevice)
         Assert.Equal("127.0.0.1", objDevice.HostAddress)
         Assert.Equal("Model A", objDevice.ModelName)
         ' A new file is expected to hold one speed-dial slot for every number up to the
         ' configured maximum: 2000 slots and a MaxValue of "2000".
         Assert.Equal(2000, objDevice.DeviceDataB02.Address.AbbrCollection.Count)
         Assert.Equal("2000", objDevice.DeviceDataB02.Address.AbbrConfiguration.MaxValue)
         Assert.Equal("Japan", objDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.MarketArea)

         ' A wrong key is expected to give Nothing, not an exception.
         Assert.Null(CLocalFileConctol.LoadLocalFile(myFolder, myInfo, "key-2"))
      End Sub

      <Fact>
      Public Sub ReSavingUnderAnotherKeyKeepsTheEntries()
         Dim strFile As String = NewLocalFile("key-1")
         Dim strCopy As String = myFolder & "copy.bin"

         ' The arguments pair up as source file and its key, then target file and its key; the
         ' copy gets its own name, so the original file is left in place.
         Assert.True(myPlugin.SaveLocalFile(strFile, "key-1", strCopy, "key-2"))
         Assert.Null(CLocalFileConctol.GetDeviceData(strCopy, "key-1"))
         Dim objDevice As CDevice = CLocalFileConctol.GetDeviceData(strCopy, "key-2")
         Assert.NotNull(objDevice)
         Assert.Equal(2000, objDevice.DeviceDataB02.Address.AbbrCollection.Count)
      End Sub

      <Fact>
      Public Sub WritingTheEditsAndLoadingAgainKeepsThem()
         NewLocalFile("key-1")
         Dim objDevice As CDevice = CLocalFileConctol.LoadLocalFile(myFolder, myInfo, "key-1")
         ' The edit below is made on DeviceData, which starts from DeviceDataB02, where the loaded
         ' contents are read in these tests; DeviceDataB01 starts from it too.
         objDevice.DeviceData = objDevice.DeviceDataB02.Copy()
         objDevice.DeviceDataB01 = objDevice.DeviceDataB02.Copy()

         With objDevice.DeviceData.Address.AbbrCollection(0)
            .Name = "Sales"
            .SendConfiguration.AddressInfo.SendMode = "Email"
            .SendConfiguration.AddressInfo.EmailMode.ToInfo = "sales@example.com"
         End With
         ' The file is written under the same key, so the reload below can open it.
         Assert.True(CLocalFileConctol.WriteToLocalFile(objDevice, myInfo, myFolder, "key-1", False))

         Dim objLoaded As CDevice = CLocalFileConctol.LoadLocalFile(myFolder, myInfo, "key-1")
         Assert.Equal("Sales", objLoaded.DeviceDataB02.Address.AbbrCollection(0).Name)
         Assert.Equal("sales@example.com", objLoaded.DeviceDataB02.Address.AbbrCollection(0).SendConfiguration.AddressInfo.EmailMode.ToInfo)
         ' After the reload, DeviceData shows the edit as well as DeviceDataB02.
         Assert.Equal("Sales", objLoaded.DeviceData.Address.AbbrCollection(0).Name)
      End Sub

   End Class
End Namespace
