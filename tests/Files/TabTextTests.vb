Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin
Imports PluginGui = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Main.Controls
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement

Namespace Files
   ''' <summary>
   ''' "Save the speed dials as tab text" from the File menu (CFileAccess.SaveTabTextAbbr): one row
   ''' a registered entry under the header, unregistered slots and passwords left out.
   ''' </summary>
   Public Class TabTextTests
      Implements IDisposable

      Private ReadOnly myFile As String = Path.Combine(Path.GetTempPath(), "FilesTabText_" & Guid.NewGuid().ToString("N") & ".txt")

      Public Sub Dispose() Implements IDisposable.Dispose
         If File.Exists(myFile) Then File.Delete(myFile)
      End Sub

      <Fact>
      Public Sub TheRegisteredSpeedDialsAreWrittenWithoutPasswords()
         Dim objDevice As New CDevice
         Dim objSales As New Device.Address.CAbbr With {.AbbrNo = "1", .Name = "Sales", .IsEntry = True}
         objSales.SendConfiguration.AddressInfo.SendMode = "Email"
         objSales.SendConfiguration.AddressInfo.EmailMode.ToInfo = "sales@example.com"
         Dim objShare As New Device.Address.CAbbr With {.AbbrNo = "2", .Name = "Share", .IsEntry = True}
         objShare.SendConfiguration.AddressInfo.SendMode = "Smb"
         objShare.SendConfiguration.AddressInfo.SmbMode.Host = "fileserver"
         objShare.SendConfiguration.AddressInfo.SmbMode.Password = "hidden-password"
         Dim objEmpty As New Device.Address.CAbbr With {.AbbrNo = "3", .Name = "Unregistered", .IsEntry = False}
         objDevice.DeviceData.Address.AbbrCollection.Add(objSales)
         objDevice.DeviceData.Address.AbbrCollection.Add(objShare)
         objDevice.DeviceData.Address.AbbrCollection.Add(objEmpty)

         Using objAnswers As New DialogAnswers
            objAnswers.FileName(myFile)
            objAnswers.Button("OK")
            CFileAccess.SaveTabTextAbbr(objDevice.DeviceData.Address, New PluginGui.CParameterInfo(New CDeviceManagementInfo, "Title", "", "", objDevice))
            Assert.True(objAnswers.AllAnswered)
         End Using

         Dim aryLines As String() = File.ReadAllLines(myFile, System.Text.Encoding.Default).Where(Function(l) l <> "").ToArray()
         Assert.Equal(3, aryLines.Length)
         Dim intColumns As Integer = aryLines(0).Split(ControlChars.Tab).Length
         Assert.Equal(24, intColumns)
         Assert.Equal("Sales", aryLines(1).Split(ControlChars.Tab)(0))
         Assert.Contains("sales@example.com", aryLines(1).Split(ControlChars.Tab))
         Assert.Equal(intColumns, aryLines(1).Split(ControlChars.Tab).Length)
         Assert.Equal("Share", aryLines(2).Split(ControlChars.Tab)(0))
         Assert.Contains("fileserver", aryLines(2).Split(ControlChars.Tab))
         Assert.DoesNotContain("hidden-password", File.ReadAllText(myFile))
      End Sub

   End Class
End Namespace
