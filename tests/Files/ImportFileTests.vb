Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin
Imports PluginGui = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Main.Controls
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement

Namespace Files
   ''' <summary>
   ''' "Import speed dials from a file" and "from an old device's file" as the File menu runs them
   ''' (CFileAccess through the window to the host's import libraries): the entries of the file
   ''' fill the empty slots, the options asked for (FFileImportOptionSetting) go into the entries,
   ''' and a file with a bad line is reported and adds nothing.
   ''' </summary>
   Public Class ImportFileTests
      Implements IDisposable

      Private ReadOnly myFile As String = Path.Combine(Path.GetTempPath(), "FilesImport_" & Guid.NewGuid().ToString("N") & ".txt")
      Private ReadOnly myDevice As New CDevice
      Private ReadOnly myAccess As CFileAccess

      Public Sub New()
         Global.Tests.Define.DefinitionFilesTests.InitDefinitions()
         Validater.InitAddress_Abbr(False)
         myDevice.DeviceData.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.MarketArea = "Japan"
         For intNo As Integer = 1 To 5
            Dim objAbbr As New Device.Address.CAbbr
            objAbbr.AbbrNo = intNo.ToString()
            objAbbr.EditFlag = CEnumDefine.EEditFlag.EmptyCanPaste
            myDevice.DeviceData.Address.AbbrCollection.Add(objAbbr)
         Next
         Dim objInfo As New CDeviceManagementInfo
         Dim objPlugin As New CCtrPh10Plugin
         myAccess = New CFileAccess(New PluginGui.Main.FDeviceView(objPlugin), _
                                    New PluginGui.CParameterInfo(objInfo, "Title", "", "", myDevice), DateTime.Now.ToString())
      End Sub

      Public Sub Dispose() Implements IDisposable.Dispose
         If File.Exists(myFile) Then File.Delete(myFile)
      End Sub

      Private Function Import(ByVal ParamArray aryLines As String()) As String
         File.WriteAllLines(myFile, aryLines)
         Using objAnswers As New DialogAnswers
            objAnswers.FileName(myFile)
            Return myAccess.LoadAbbrFromFile(0, 0, myDevice, 0)
         End Using
      End Function

      Private Function ImportOldDeviceFile(ByVal ParamArray aryLines As String()) As String
         File.WriteAllLines(myFile, aryLines)
         Using objAnswers As New DialogAnswers
            objAnswers.FileName(myFile)
            Return myAccess.LoadAbbrFromOldDeviceFile(0, 0, myDevice, 0)
         End Using
      End Function

      <Fact>
      Public Sub TheFilesEntriesFillTheEmptySlots()
         Assert.Equal("", Import("NAME" & vbTab & "SENDMODE" & vbTab & "EMAIL", _
                                 "Sales" & vbTab & "EMAIL" & vbTab & "sales@example.com", _
                                 "Support" & vbTab & "EMAIL" & vbTab & "support@example.com"))

         With myDevice.DeviceData.Address
            Assert.Equal("Sales", .AbbrCollection(0).Name)
            Assert.Equal("1", .AbbrCollection(0).AbbrNo)
            Assert.Equal("support@example.com", .AbbrCollection(1).SendConfiguration.AddressInfo.EmailMode.ToInfo)
            Assert.Equal(CEnumDefine.EEditFlag.Add, .AbbrCollection(1).EditFlag)
            Assert.Equal(CEnumDefine.EEditFlag.EmptyCanPaste, .AbbrCollection(2).EditFlag)
         End With
      End Sub

      <Fact>
      Public Sub AFileWithABadLineIsReportedAndAddsNothing()
         Assert.Equal("Message_FailedFileFormat", Import("NAME" & vbTab & "SENDMODE" & vbTab & "EMAIL", _
                                                         "Sales" & vbTab & "EMAIL" & vbTab & "sales@example.com", _
                                                         "Broken" & vbTab & "NOSUCHMODE" & vbTab & "x"))

         For Each objAbbr As Device.Address.CAbbr In myDevice.DeviceData.Address.AbbrCollection
            Assert.Equal(CEnumDefine.EEditFlag.EmptyCanPaste, objAbbr.EditFlag)
            Assert.Equal("", objAbbr.Name)
         Next
      End Sub

      <Fact>
      Public Sub AnOldDeviceFilesEntriesFillTheEmptySlotsAndABadLineIsRefused()
         Assert.Equal("Message_FailedDataLoad", ImportOldDeviceFile("Name" & vbTab & "SendMode" & vbTab & "EmailAddress", _
                                                                   "Sales" & vbTab & "Email" & vbTab & "sales@example.com", _
                                                                   "Broken" & vbTab & "Telex" & vbTab & "x"))
         Assert.Equal(CEnumDefine.EEditFlag.EmptyCanPaste, myDevice.DeviceData.Address.AbbrCollection(0).EditFlag)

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
         myDevice.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.Scan = "True"
         File.WriteAllLines(myFile, {"NAME" & vbTab & "SENDMODE" & vbTab & "FTP_ADDRESS", "Scans" & vbTab & "FTP" & vbTab & "ftp.example.com"})
         ' The option dialog (FFileImportOptionSetting) asks for what the file does not carry: passive mode on.
         Using objAnswers As New DialogAnswers
            objAnswers.FileName(myFile)
            objAnswers.Act(Function(objForm As Form)
                              If objForm.Name <> "FFileImportOptionSetting" Then Return False
                              CType(objForm.Controls.Find("chkFtpPASV_Acs", True)(0), CheckBox).Checked = True
                              Return True
                           End Function)
            objAnswers.Button("OK")
            Assert.Equal("", myAccess.LoadAbbrFromFile(0, 0, myDevice, 0))
            Assert.True(objAnswers.AllAnswered)
         End Using
         With myDevice.DeviceData.Address.AbbrCollection(0).SendConfiguration.AddressInfo
            Assert.Equal("ftp.example.com", .FtpServerMode.Address)
            Assert.True(.FtpServerMode.IsPassive)
            Assert.False(.FtpServerMode.IsProxy)
         End With

         Using objAnswers As New DialogAnswers
            objAnswers.FileName(myFile)
            objAnswers.Act(Function(objForm As Form) objForm.Name = "FFileImportOptionSetting")
            objAnswers.Button("Cancel")
            Assert.Equal("Message_CancelDataLoad", myAccess.LoadAbbrFromFile(0, 0, myDevice, 0))
            Assert.True(objAnswers.AllAnswered)
         End Using
         Assert.Equal(CEnumDefine.EEditFlag.EmptyCanPaste, myDevice.DeviceData.Address.AbbrCollection(1).EditFlag)
      End Sub

   End Class
End Namespace
