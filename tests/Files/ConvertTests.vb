Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.MainControl
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement

Namespace Files
   ''' <summary>
   ''' The host's ConvertToV2DataFormat and ConvertToAllDataFormat on a local file: every older
   ''' format carries the file's speed dials, users and departments.
   ''' </summary>
   Public Class ConvertTests
      Implements IDisposable

      ''' <summary>
      ''' A new folder for each test instance, ending with a separator because the file's path is
      ''' built by joining this folder and LocalFileName.
      ''' </summary>
      Private ReadOnly myFolder As String = Path.Combine(Path.GetTempPath(), "FilesConvert_" & Guid.NewGuid().ToString("N")) & Path.DirectorySeparatorChar
      ''' <summary>
      ''' Settings that make the plug-in read and write a local file, device.bin, instead of a
      ''' device.
      ''' </summary>
      Private ReadOnly myInfo As New CDeviceManagementInfo

      Public Sub New()
         Directory.CreateDirectory(myFolder)
         myInfo.HostAddress = "127.0.0.1"
         myInfo.IsLocalFileManagement = True
         myInfo.LocalFileName = "device.bin"

         ' A local file holding one speed dial, one user and one department, as the window
         ' writes it.
         Dim objDevice As New CDevice
         With objDevice.DeviceData
            Dim objAbbr As New Device.Address.CAbbr
            objAbbr.AbbrNo = "1"
            objAbbr.Name = "Sales"
            objAbbr.SendConfiguration.AddressInfo.SendMode = "Email"
            objAbbr.SendConfiguration.AddressInfo.EmailMode.ToInfo = "sales@example.com"
            .Address.AbbrCollection.Add(objAbbr)
            Dim objUser As New Device.UserAuth.CUserInfo
            objUser.AuthUserSetting.UserName = "alice"
            .Authentication.UserCollection.Add(objUser)
            Dim objTrack As New Device.UserAuth.CTrackInfo
            objTrack.TrackSetting.TrackName = "Dept-A"
            .Authentication.TrackCollection.Add(objTrack)
         End With
         ' DeviceDataB01 is set from DeviceData.Copy() before the file is written.
         objDevice.DeviceDataB01 = objDevice.DeviceData.Copy()
         ' The file is written under "key-1", the key the conversions open it with; if the write
         ' fails, the tests that follow would have no file to read.
         Assert.True(CLocalFileConctol.WriteToLocalFile(objDevice, myInfo, myFolder, "key-1", False))
      End Sub

      ''' <summary>
      ''' xUnit calls Dispose after each test, and this removes the folder together with the file.
      ''' </summary>
      Public Sub Dispose() Implements IDisposable.Dispose
         Directory.Delete(myFolder, True)
      End Sub

      <Fact>
      Public Sub AllElevenFormatsCarryTheFilesEntries()
         ' The converter reads the file that the constructor wrote and returns one device per
         ' format.
         Dim aryDevices As DRADEVIO.bt.psa.v2.DataObject.IDevice() = New CCtrPh10Plugin().ConvertToAllDataFormat(myFolder & myInfo.LocalFileName, "key-1")

         ' Element 0 is checked separately as this plug-in's own CDevice, so only keys 1 to 10 are
         ' compared.
         Dim aryKeys As String() = {"", "V4.1", "V4.0.1", "V3.4.5", "V3.4", "V3.2.2", "V4.0", "V3.2", "V3.0", "V2.3", "V2.0"}
         Assert.Equal(11, aryDevices.Length)
         Assert.Equal("Sales", CType(aryDevices(0), CDevice).DeviceDataB02.Address.AbbrCollection(0).Name)
         For intIndex As Integer = 1 To 10
            ' Each older format is a different type, so its members are reached late-bound through
            ' Object; the speed dial's email is read as EmailAddress there.
            Dim objDevice As Object = aryDevices(intIndex)
            Assert.Equal(aryKeys(intIndex), objDevice.Key())
            Assert.Equal("Sales", objDevice.DeviceDataB02.Address.AbbrCollection(0).Name)
            Assert.Equal("sales@example.com", objDevice.DeviceDataB02.Address.AbbrCollection(0).EmailAddress)
            Assert.Equal("alice", objDevice.DeviceDataB02.Authentication.UserCollection(0).AuthUserSetting.UserName)
            Assert.Equal("Dept-A", objDevice.DeviceDataB02.Authentication.TrackCollection(0).TrackSetting.TrackName)
         Next
      End Sub

      <Fact>
      Public Sub TheV2FormatCarriesTheFilesEntries()
         ' The V2 conversion of the same file is expected to hold the same speed dial, user and
         ' department.
         Dim objDevice As DRADEVIO.bt.psa.v2.DataObject.CDevice = New CCtrPh10Plugin().ConvertToV2DataFormat(myFolder & myInfo.LocalFileName, "key-1")
         Assert.Equal("Sales", objDevice.DeviceDataB02.Address.AbbrCollection(0).Name)
         Assert.Equal("alice", objDevice.DeviceDataB02.Authentication.UserCollection(0).AuthUserSetting.UserName)
         Assert.Equal("Dept-A", objDevice.DeviceDataB02.Authentication.TrackCollection(0).TrackSetting.TrackName)
      End Sub

   End Class
End Namespace
