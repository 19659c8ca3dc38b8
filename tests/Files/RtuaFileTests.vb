Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Main
Imports DRADEVIO.bt.psa.v4.SdkLibV511s.ComSequence
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common
Imports DevUserAuth = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth

Namespace Files
   ''' <summary>
   ''' "Export / import the card data file (RTUA)" from the File menu of the window on the user
   ''' list: the users' card IDs written to the file come back to the users of those names, and a
   ''' damaged file is reported and changes no user.
   ''' </summary>
   Public Class RtuaFileTests
      Inherits Global.Tests.Main.PrinterTestBase

      Private ReadOnly myFile As String = Path.Combine(Path.GetTempPath(), "FilesRtua_" & Guid.NewGuid().ToString("N") & ".txt")

      Public Overrides Sub Dispose()
         If File.Exists(myFile) Then File.Delete(myFile)
         MyBase.Dispose()
      End Sub

      ''' <summary>
      ''' The window on a printer of FeliCa card authentication with the users alice and bob and
      ''' their cards, showing the user list.
      ''' </summary>
      Private Function OpenUserList() As FDeviceView
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         Dim objPrinter As CStandInPrinter = NewPrinter(objPlugin)
         With objPrinter.Device.DeviceData
            .DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = "CardAuth"
            .DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType = "Felica"
            .Authentication.AuthCapability.MaxEntry = "100"
            .Authentication.AuthSetting.AuthMode.AuthType = "Device"
            For Each aryUser As String() In {New String() {"alice", "0123456789ABCDEF"}, New String() {"bob", "1111222233334444"}}
               Dim objUser As New DevUserAuth.CUserInfo With {.IsEntry = True}
               objUser.AuthUserSetting.UserName = aryUser(0)
               objUser.UserAuthData.AuthData = aryUser(1)
               objUser.UserAuthData.CardType = "Felica"
               objUser.UserAuthData.DeviceAuthMethod = "CardAuth"
               .Authentication.UserCollection.Add(objUser)
            Next
         End With
         objPrinter.Save()
         Dim objView As FDeviceView = OpenWindow(objPlugin)
         ShowPanel(Of Label)(objView, CCtrPh10PluginTypes.FunctionTreeNodeType.AuthUserType, "lblTitleUser")
         Return objView
      End Function

      ''' <summary>Chooses the window's File menu item of that name, answering its dialogs with the file and then the buttons.</summary>
      Private Sub Choose(ByVal objView As FDeviceView, ByVal strItem As String, ByVal ParamArray aryButtons As String())
         Dim objItem As ToolStripItem = MenuItem(objView, strItem)
         Assert.True(objItem.Enabled)
         Using objAnswers As New DialogAnswers
            objAnswers.FileName(myFile)
            For Each strButton As String In aryButtons
               objAnswers.Button(strButton)
            Next
            objItem.PerformClick()
            Assert.True(objAnswers.AllAnswered)
         End Using
      End Sub

      Private Shared Function Cards(ByVal objView As FDeviceView) As String()
         Return DeviceOf(objView).DeviceData.Authentication.UserCollection.Cast(Of DevUserAuth.CUserInfo)().Select(Function(u) u.UserAuthData.AuthData).ToArray()
      End Function

      <Fact>
      Public Sub TheCardIdsComeBackFromTheExportedFile()
         Dim objView As FDeviceView = OpenUserList()
         Choose(objView, "mnuFileExportRtua")
         Assert.Equal(3, File.ReadAllLines(myFile).Count(Function(l) l <> ""))

         ' The cards are lost meanwhile; the import gives them back to the users of those names.
         Dim objUsers As DevUserAuth.CUserInfoCollection = DeviceOf(objView).DeviceData.Authentication.UserCollection
         For Each objUser As DevUserAuth.CUserInfo In objUsers
            objUser.UserAuthData.AuthData = ""
         Next
         Choose(objView, "mnuFileImportRtua")
         Assert.Equal(New String() {"0123456789ABCDEF", "1111222233334444"}, Cards(objView))
         Assert.Equal(CEnumDefine.EEditFlag.CHANGE, objUsers(0).EditFlag)
         Assert.Equal("Felica", objUsers(1).UserAuthData.CardType)
      End Sub

      <Fact>
      Public Sub ADamagedFileIsReportedAndChangesNoUser()
         Dim objView As FDeviceView = OpenUserList()
         File.WriteAllLines(myFile, {"UserName" & vbTab & "CardType" & vbTab & "CardId", _
                                     "alice" & vbTab & "Felica" & vbTab & "AAAABBBBCCCCDDDD", _
                                     "bob" & vbTab & "Felica" & vbTab & "1234" & vbTab & "extra"})
         Choose(objView, "mnuFileImportRtua", "OK")
         Assert.Equal(New String() {"0123456789ABCDEF", "1111222233334444"}, Cards(objView))
         Assert.Equal(CEnumDefine.EEditFlag.NoChange, DeviceOf(objView).DeviceData.Authentication.UserCollection(0).EditFlag)
      End Sub

   End Class
End Namespace
