Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin
Imports PluginGui = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Main.Controls
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Template

Namespace Files
   ''' <summary>
   ''' "Import users / departments from a file" as the File menu runs them (CFileAccess through the
   ''' window to the host's import libraries): the file's entries join the list, those the device
   ''' already holds are left out (departments known by password compare passwords, others names),
   ''' and under server authentication users of a server the device does not know are reported
   ''' and left out.
   ''' </summary>
   Public Class UserImportTests
      Implements IDisposable

      ''' <summary>
      ''' A temp file unique to each test instance, written by Import and deleted in Dispose.
      ''' </summary>
      Private ReadOnly myFile As String = Path.Combine(Path.GetTempPath(), "FilesUserImport_" & Guid.NewGuid().ToString("N") & ".txt")
      ''' <summary>
      ''' The in-memory device that each import changes; xUnit builds a new instance for each test,
      ''' so every test starts with only alice and Sales.
      ''' </summary>
      Private ReadOnly myDevice As New CDevice
      Private ReadOnly myView As PluginGui.Main.FDeviceView
      ''' <summary>
      ''' CFileAccess holds the view and parameter info built around myDevice; the load methods are
      ''' given myDevice again as the target.
      ''' </summary>
      Private ReadOnly myAccess As CFileAccess
      Private ReadOnly myPlugin As CCtrPh10Plugin

      Public Sub New()
         ' The definitions and the Validater's authentication tables are set up before the device,
         ' plugin and view are built.
         Global.Tests.Define.DefinitionFilesTests.InitDefinitions()
         Validater.InitAuth_AuthSetting()
         Validater.InitAuth_AuthUserSetting()
         Validater.InitAuth_AuthCounter()
         Validater.InitAuth_TrackSetting()
         Validater.InitAuth_TrackCounter()
         myDevice.DeviceData.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.MarketArea = "Japan"
         With myDevice.DeviceData.Authentication
            .AuthCapability.MaxEntry = "100"
            ' No user authentication and departments of type "Account"; the department test first
            ' uses this type, then switches to "Password".
            .AuthSetting.AuthMode.AuthType = "None"
            .AuthSetting.AuthMode.AssignedAuthUser = "0"
            .AuthSetting.TrackMode.TrackType = "Account"
            ' The existing entries are marked REFER; the first test expects alice to keep this
            ' flag and her address, so the file's alice row changes nothing.
            Dim objAlice As New Device.UserAuth.CUserInfo With {.EditFlag = CEnumDefine.EEditFlag.REFER}
            objAlice.AuthUserSetting.UserName = "alice"
            objAlice.AuthUserSetting.Address = "alice@example.com"
            .UserCollection.Add(objAlice)
            Dim objSales As New Device.UserAuth.CTrackInfo With {.EditFlag = CEnumDefine.EEditFlag.REFER}
            objSales.TrackSetting.TrackName = "Sales"
            objSales.TrackSetting.TrackPassword = "1111"
            .TrackCollection.Add(objSales)
         End With
         ' The host's templates, applied to the new entries without asking.
         myPlugin = New CCtrPh10Plugin
         ' With auto-apply on, the default templates go onto the new entries without the template
         ' list appearing, so no answer is needed for it; the test that turns this off must close
         ' the list itself.
         myPlugin.Template = New CTemplate With {.UserTemplateAutoApply = True, .TrackTemplateAutoApply = True}
         myPlugin.Template.UserTemplateList.Add(New CUserSettingTemplate With {.TemplateName = "User", .IsDefault = True})
         myPlugin.Template.TrackTemplateList.Add(New CTrackSettingTemplate With {.TemplateName = "Track", .IsDefault = True})
         ' The view is created but never shown; Dispose disposes it before deleting the file.
         myView = New PluginGui.Main.FDeviceView(myPlugin)
         Dim objParam As New PluginGui.CParameterInfo(New CDeviceManagementInfo, "Title", "", "", myDevice)
         objParam.FDeviceView = myView
         myAccess = New CFileAccess(myView, objParam, DateTime.Now.ToString())
      End Sub

      Public Sub Dispose() Implements IDisposable.Dispose
         myView.Dispose()
         If File.Exists(myFile) Then File.Delete(myFile)
      End Sub

      ''' <summary>
      ''' Imports the lines as a user file (bUsers) or a department file, pressing the buttons of the
      ''' messages that follow in turn; returns the message key.
      ''' </summary>
      Private Function Import(ByVal bUsers As Boolean, ByVal aryButtons As String(), ByVal ParamArray aryLines As String()) As String
         ' Each test's first line is a header naming the columns it supplies, followed by one line
         ' for each entry.
         File.WriteAllLines(myFile, aryLines)
         ' The answers are queued before the load starts, because the dialogs open while the load
         ' runs; AllAnswered then checks that every queued answer was used.
         Using objAnswers As New DialogAnswers
            objAnswers.FileName(myFile)
            For Each strButton As String In aryButtons
               objAnswers.Button(strButton)
            Next
            Dim strMessage As String
            If bUsers Then
               ' Every test here expects an empty message key back.
               strMessage = myAccess.LoadUserFromFile(myDevice)
            Else
               strMessage = myAccess.LoadTrackFromFile(myDevice)
            End If
            Assert.True(objAnswers.AllAnswered)
            Return strMessage
         End Using
      End Function

      Private Function UserNames() As String()
         ' The names in collection order, so the asserts also check that new entries are appended
         ' after alice in file order.
         Return myDevice.DeviceData.Authentication.UserCollection.Cast(Of Device.UserAuth.CUserInfo)().Select(Function(u) u.AuthUserSetting.UserName).ToArray()
      End Function

      <Fact>
      Public Sub TheFilesUsersJoinTheListAndNamesTheDeviceHasAreLeftOut()
         ' The file's alice has another password and address but is left out by name; bob and
         ' carol follow in file order.
         Assert.Equal("", Import(True, {}, "Name" & vbTab & "Password" & vbTab & "Mail", _
                                 "alice" & vbTab & "secret" & vbTab & "other@example.com", _
                                 "bob" & vbTab & "pw-bob" & vbTab & "bob@example.com", _
                                 "carol" & vbTab & "pw-carol" & vbTab & "carol@example.com"))

         Assert.Equal(New String() {"alice", "bob", "carol"}, UserNames())
         With myDevice.DeviceData.Authentication.UserCollection
            Assert.Equal("alice@example.com", .Item(0).AuthUserSetting.Address)
            Assert.Equal(CEnumDefine.EEditFlag.REFER, .Item(0).EditFlag)
            Assert.Equal("pw-bob", .Item(1).AuthUserSetting.Password)
            Assert.Equal("carol@example.com", .Item(2).AuthUserSetting.Address)
            ' New entries are expected to get NORMAL, unlike the REFER of the entry the device
            ' already had.
            Assert.Equal(CEnumDefine.EEditFlag.NORMAL, .Item(2).EditFlag)
         End With
      End Sub

      <Fact>
      Public Sub TheFilesUsersJoinTheListWhenTheTemplateListIsClosed()
         ' The host has no user template and leaves the choice to the user, who closes the list.
         myPlugin.Template = New CTemplate With {.UserTemplateAutoApply = False}
         ' Only a name and a password column; bob is the one new user.
         File.WriteAllLines(myFile, {"Name" & vbTab & "Password", "bob" & vbTab & "pw-bob"})
         Using objAnswers As New DialogAnswers
            objAnswers.FileName(myFile)
            ' The template list is recognised by the form's type name and closed through
            ' BeginInvoke, so the close runs after the handler has returned; any other form gets
            ' False and is left for the other answers.
            objAnswers.Act(Function(objForm As Form)
                              If objForm.GetType().Name <> "FList" Then Return False
                              objForm.BeginInvoke(New MethodInvoker(AddressOf objForm.Close))
                              Return True
                           End Function)
            ' Closing the list is not an error, and bob is still added.
            Assert.Equal("", myAccess.LoadUserFromFile(myDevice))
            Assert.True(objAnswers.AllAnswered)
         End Using

         Assert.Equal(New String() {"alice", "bob"}, UserNames())
         Assert.Equal("pw-bob", myDevice.DeviceData.Authentication.UserCollection(1).AuthUserSetting.Password)
      End Sub

      <Fact>
      Public Sub UsersOfAServerTheDeviceDoesNotKnowAreReportedAndLeftOut()
         With myDevice.DeviceData.Authentication.AuthSetting.AuthMode
            .AuthType = "Server"
            .ServerSetting.DefaultServer = "0"
            ' Server authentication with a single registered server, ldap1, at index 0, which is
            ' also the default.
            .ServerSetting.AuthenticationServerInfoList.Add(New Device.UserAuth.Parameter.CAuthenticationServerInfo With {.Index = "0", .ServerName = "ldap1", .IsEntryInfo = True})
         End With
         ' The warning that users were left out, once.
         Assert.Equal("", Import(True, {"OK"}, "Name" & vbTab & "ServerName", _
                                 "bob" & vbTab & "ldap1", _
                                 "carol" & vbTab & "unknown", _
                                 "dave" & vbTab & ""))

         ' Both carol, whose server is unknown, and dave, whose server column is empty, are left
         ' out; bob is added.
         Assert.Equal(New String() {"alice", "bob"}, UserNames())
         ' bob keeps the server name from the file.
         Assert.Equal("ldap1", myDevice.DeviceData.Authentication.UserCollection(1).AuthUserSetting.ServerName)
      End Sub

      <Fact>
      Public Sub DepartmentsJoinTheListAndTheDevicesOwnAreLeftOutByNameOrByPassword()
         ' Departments known by name: a name the device has is left out.
         Assert.Equal("", Import(False, {}, "TrackName" & vbTab & "TrackPassword" & vbTab & "TrackInfo", _
                                 "Sales" & vbTab & "2222" & vbTab & "again", _
                                 "Support" & vbTab & "3333" & vbTab & "Second floor"))
         With myDevice.DeviceData.Authentication.TrackCollection
            ' Sales is left out by name although its password in the file differs; Support is
            ' added.
            Assert.Equal(2, .Count)
            Assert.Equal("Support", .Item(1).TrackSetting.TrackName)
            Assert.Equal("Second floor", .Item(1).TrackSetting.TrackInfo)
         End With

         ' Departments known by password: a password the device has is left out, whatever the name.
         myDevice.DeviceData.Authentication.AuthSetting.TrackMode.TrackType = "Password"
         ' The row "1111" carries the password of the existing Sales and is left out although the
         ' file gives no name at all; "4444" is new.
         Assert.Equal("", Import(False, {}, "TrackPassword" & vbTab & "TrackInfo", _
                                 "1111" & vbTab & "taken", _
                                 "4444" & vbTab & "Third floor"))
         With myDevice.DeviceData.Authentication.TrackCollection
            ' Only the department "4444" is added, as the third entry.
            Assert.Equal(3, .Count)
            Assert.Equal("4444", .Item(2).TrackSetting.TrackPassword)
            Assert.Equal("Third floor", .Item(2).TrackSetting.TrackInfo)
         End With
      End Sub

   End Class
End Namespace
