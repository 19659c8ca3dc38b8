Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin
Imports PluginGui = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Main.Controls
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement

Namespace Files
   ''' <summary>
   ''' "Save the speed dials / users / departments as tab text" from the File menu
   ''' (CFileAccess.SaveTabTextAbbr, SaveTabTextUser, SaveTabTextTrack): one row a registered entry
   ''' under the header, unregistered slots and the speed dials' passwords left out.
   ''' </summary>
   Public Class TabTextTests
      Implements IDisposable

      ''' <summary>
      ''' A temp file unique to each test instance; Dispose deletes it only if a save created it.
      ''' </summary>
      Private ReadOnly myFile As String = Path.Combine(Path.GetTempPath(), "FilesTabText_" & Guid.NewGuid().ToString("N") & ".txt")

      Public Sub Dispose() Implements IDisposable.Dispose
         If File.Exists(myFile) Then File.Delete(myFile)
      End Sub

      <Fact>
      Public Sub TheRegisteredSpeedDialsAreWrittenWithoutPasswords()
         ' Three slots are built in memory: two registered ones with different send modes and one
         ' unregistered, so the file shows which rows are written and that different modes still
         ' fill the same columns.
         Dim objDevice As New CDevice
         Dim objSales As New Device.Address.CAbbr With {.AbbrNo = "1", .Name = "Sales", .IsEntry = True}
         objSales.SendConfiguration.AddressInfo.SendMode = "Email"
         objSales.SendConfiguration.AddressInfo.EmailMode.ToInfo = "sales@example.com"
         Dim objShare As New Device.Address.CAbbr With {.AbbrNo = "2", .Name = "Share", .IsEntry = True}
         objShare.SendConfiguration.AddressInfo.SendMode = "Smb"
         objShare.SendConfiguration.AddressInfo.SmbMode.Host = "fileserver"
         ' This password is checked against the whole file text at the end, so it must not appear
         ' in any column.
         objShare.SendConfiguration.AddressInfo.SmbMode.Password = "hidden-password"
         Dim objEmpty As New Device.Address.CAbbr With {.AbbrNo = "3", .Name = "Unregistered", .IsEntry = False}
         objDevice.DeviceData.Address.AbbrCollection.Add(objSales)
         objDevice.DeviceData.Address.AbbrCollection.Add(objShare)
         objDevice.DeviceData.Address.AbbrCollection.Add(objEmpty)

         ' The answers are queued before the save: the file dialog gets the path, then OK closes
         ' the message that follows; AllAnswered fails the test if either dialog never appeared.
         Using objAnswers As New DialogAnswers
            objAnswers.FileName(myFile)
            objAnswers.Button("OK")
            CFileAccess.SaveTabTextAbbr(objDevice.DeviceData.Address, New PluginGui.CParameterInfo(New CDeviceManagementInfo, "Title", "", "", objDevice))
            Assert.True(objAnswers.AllAnswered)
         End Using

         ' Empty lines are dropped before counting, so the header and the two registered rows give
         ' 3, and the unregistered slot has no row.
         Dim aryLines As String() = File.ReadAllLines(myFile, System.Text.Encoding.Default).Where(Function(l) l <> "").ToArray()
         Assert.Equal(3, aryLines.Length)
         Dim intColumns As Integer = aryLines(0).Split(ControlChars.Tab).Length
         ' Every row is expected to have as many columns as the 24 of the header, even when the
         ' entry's send mode leaves most of them empty.
         Assert.Equal(24, intColumns)
         Assert.Equal("Sales", aryLines(1).Split(ControlChars.Tab)(0))
         ' The address is looked for in any column, so the test does not depend on where the
         ' e-mail mode's column sits.
         Assert.Contains("sales@example.com", aryLines(1).Split(ControlChars.Tab))
         Assert.Equal(intColumns, aryLines(1).Split(ControlChars.Tab).Length)
         Assert.Equal("Share", aryLines(2).Split(ControlChars.Tab)(0))
         Assert.Contains("fileserver", aryLines(2).Split(ControlChars.Tab))
         Assert.DoesNotContain("hidden-password", File.ReadAllText(myFile))
      End Sub

      ''' <summary>The file written, without empty lines, split into its columns.</summary>
      Private Function SavedRows() As String()()
         ' Reads with Encoding.Default, drops empty lines and splits each line at tabs; row 0 is
         ' the header.
         Return File.ReadAllLines(myFile, System.Text.Encoding.Default).Where(Function(l) l <> "").Select(Function(l) l.Split(ControlChars.Tab)).ToArray()
      End Function

      <Fact>
      Public Sub TheRegisteredUsersAreWrittenWithTheirLimitsAndCounters()
         Dim objUsers As New Device.UserAuth.CUserInfoCollection
         Dim objAlice As New Device.UserAuth.CUserInfo With {.IsEntry = True}
         objAlice.AuthUserSetting.UserName = "alice"
         objAlice.AuthUserSetting.ServerName = "ldap1"
         objAlice.AuthUserSetting.Address = "alice@example.com"
         objAlice.AuthUserSetting.TotalPrint.IsLimitOn = True
         objAlice.AuthUserSetting.TotalPrint.Limit = "500"
         ' Two counters from different lists; the asserts below expect the black-and-white total
         ' at column 6 and the fax-send count in the last column, 42.
         objAlice.AuthCounter.TotalCounterList.Add(New Device.UserAuth.Parameter.CTypeCounter With {.CounterType = "Bw", .Count = "12"})
         objAlice.AuthCounter.ScanFaxCounterList.Add(New Device.UserAuth.Parameter.CTypeCounter With {.CounterType = "FaxSend", .Count = "3"})
         Dim objEmpty As New Device.UserAuth.CUserInfo With {.IsEntry = False}
         objEmpty.AuthUserSetting.UserName = "unregistered"
         objUsers.Add(objAlice)
         objUsers.Add(objEmpty)

         Using objAnswers As New DialogAnswers
            objAnswers.FileName(myFile)
            ' The last argument True asks for the server column, which the asserts expect second,
            ' giving 43 columns in all.
            objAnswers.Button("OK")
            ' Under server authentication a server column follows the name.
            CFileAccess.SaveTabTextUser(objUsers, New PluginGui.CParameterInfo(New CDeviceManagementInfo, "Title", "", "", New CDevice), True)
            Assert.True(objAnswers.AllAnswered)
         End Using

         Dim aryRows As String()() = SavedRows()
         Assert.Equal(2, aryRows.Length)
         ' Header and registered row are both 43 columns wide; the unregistered user gives no row.
         Assert.Equal(43, aryRows(0).Length)
         ' Name, server, address, then the total print limit "500" at index 3.
         Assert.Equal(New String() {"alice", "ldap1", "alice@example.com", "500"}, aryRows(1).Take(4).ToArray())
         Assert.Equal(43, aryRows(1).Length)
         Assert.Equal("12", aryRows(1)(6))
         Assert.Equal("3", aryRows(1)(42))
      End Sub

      <Fact>
      Public Sub TheRegisteredDepartmentsAreWrittenByPasswordOrByName()
         Dim objTracks As New Device.UserAuth.CTrackInfoCollection
         Dim objSales As New Device.UserAuth.CTrackInfo With {.IsEntry = True}
         objSales.TrackSetting.TrackName = "Sales"
         objSales.TrackSetting.TrackPassword = "1234"
         objSales.TrackSetting.TrackInfo = "Second floor"
         objSales.TrackSetting.BwPrint.IsLimitOn = True
         objSales.TrackSetting.BwPrint.Limit = "300"
         objSales.TrackCounter.CopyCounterList.Add(New Device.UserAuth.Parameter.CTypeCounter With {.CounterType = "Bw", .Count = "7"})
         Dim objEmpty As New Device.UserAuth.CTrackInfo With {.IsEntry = False}
         objEmpty.TrackSetting.TrackName = "Unregistered"
         objTracks.Add(objSales)
         objTracks.Add(objEmpty)
         ' TrackMode.TrackType chooses the layout of the department file; both runs below share
         ' the same departments and parameter info and change only this value.
         Dim objAuthSetting As New Device.UserAuth.CAuthSetting
         Dim objInfo As New PluginGui.CParameterInfo(New CDeviceManagementInfo, "Title", "", "", New CDevice)

         ' Departments known by password: password and information, then the limits and counters.
         objAuthSetting.TrackMode.TrackType = "Password"
         Using objAnswers As New DialogAnswers
            objAnswers.FileName(myFile)
            objAnswers.Button("OK")
            CFileAccess.SaveTabTextTrack(objTracks, objInfo, objAuthSetting)
            Assert.True(objAnswers.AllAnswered)
         End Using
         Dim aryRows As String()() = SavedRows()
         Assert.Equal(2, aryRows.Length)
         ' In the password layout, the header and the row have 42 columns each.
         Assert.Equal(42, aryRows(0).Length)
         ' The row starts with the password and the information, not the name.
         Assert.Equal(New String() {"1234", "Second floor"}, aryRows(1).Take(2).ToArray())
         ' The black-and-white print limit is at index 4 and the copy counter at index 17.
         Assert.Equal("300", aryRows(1)(4))
         Assert.Equal("7", aryRows(1)(17))
         Assert.Equal(42, aryRows(1).Length)

         ' Departments known by name: the name alone.
         File.Delete(myFile)
         ' With the first file deleted, SavedRows can only read what this second save writes.
         objAuthSetting.TrackMode.TrackType = "None"
         Using objAnswers As New DialogAnswers
            objAnswers.FileName(myFile)
            objAnswers.Button("OK")
            CFileAccess.SaveTabTextTrack(objTracks, objInfo, objAuthSetting)
            Assert.True(objAnswers.AllAnswered)
         End Using
         aryRows = SavedRows()
         Assert.Equal(2, aryRows.Length)
         ' The name layout has 41 columns, one fewer than the password layout.
         Assert.Equal(41, aryRows(0).Length)
         Assert.Equal("Sales", aryRows(1)(0))
         ' The same limit moves from index 4 to index 3.
         Assert.Equal("300", aryRows(1)(3))
         Assert.Equal(41, aryRows(1).Length)
      End Sub

   End Class
End Namespace
