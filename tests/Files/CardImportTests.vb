Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Main
Imports DRADEVIO.bt.psa.v4.SdkLibV511s.ComSequence
Imports DevUserAuth = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth
Imports DevEditFlag = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag

Namespace Files
   ''' <summary>
   ''' The File menu's card imports on the users read from a printer that authenticates by FeliCa
   ''' card: IC card files, HID card numbers (H10301, H10302, H10304) and cards read one after
   ''' another through the reader give the users named in them their card data.
   ''' </summary>
   Public Class CardImportTests
      Inherits Global.Tests.Main.PrinterTestBase

      Private ReadOnly myFile As String = Path.Combine(myFolder, "cards.txt")
      Private myView As FDeviceView

      Public Sub New()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         Dim objPrinter As CStandInPrinter = NewPrinter(objPlugin)
         With objPrinter.Device.DeviceData
            .DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = "CardAuth"
            .DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType = "Felica"
            .Authentication.AuthCapability.MaxEntry = "100"
            For Each strName As String In {"alice", "bob"}
               Dim objUser As New DevUserAuth.CUserInfo
               objUser.AuthUserSetting.UserName = strName
               .Authentication.UserCollection.Add(objUser)
            Next
         End With
         objPrinter.Save()

         ' The window as the host opens it, after its first load, with the user list chosen.
         myView = OpenWindow(objPlugin)
         Dim objTree As TreeView = CType(myView.Controls.Find("treFunc", True).Single(), TreeView)
         objTree.SelectedNode = AllNodes(objTree.Nodes).Single(Function(n) CCtrPh10PluginTypes.FunctionTreeNodeType.AuthUserType.Equals(n.Tag))
      End Sub

      Private Function User(ByVal strName As String) As DevUserAuth.CUserInfo
         Return DeviceOf(myView).DeviceData.Authentication.UserCollection.Cast(Of DevUserAuth.CUserInfo)().Single(Function(u) u.AuthUserSetting.UserName = strName)
      End Function

      ''' <summary>
      ''' Chooses the File menu item of that name, picks the file of those lines and presses OK on the
      ''' message that follows (and on a second one, so that an import that goes on after refusing
      ''' the file fails the test instead of waiting).
      ''' </summary>
      Private Sub ImportFile(ByVal strMenu As String, ByVal ParamArray aryLines As String())
         File.WriteAllLines(myFile, aryLines)
         Using objAnswers As New DialogAnswers
            objAnswers.FileName(myFile)
            objAnswers.Button("OK")
            objAnswers.Button("OK")
            Click(strMenu)
         End Using
      End Sub

      Private Sub Click(ByVal strMenu As String)
         MenuItem(myView, strMenu).PerformClick()
      End Sub

      Private Function WriteEnabled() As Boolean
         Return CType(myView.Controls.Find("btnWrite_AcsD", True).Single(), Button).Enabled
      End Function

      ''' <summary>Adds a user of that name with the user list's Add button and the user dialog.</summary>
      Private Sub AddUser(ByVal strName As String)
         Using objAnswers As New DialogAnswers
            objAnswers.Act(Function(objDialog As Form)
                              If objDialog.Name <> "FEdit" Then Return False
                              objDialog.Controls("txtName").Text = strName
                              Return True
                           End Function)
            objAnswers.Button("OK")
            CType(myView.Controls.Find("btnAdd_AcsD", True).Single(), Button).PerformClick()
            Assert.True(objAnswers.AllAnswered)
         End Using
      End Sub

      ''' <summary>Reads cards one after another (the card reader's grid): each user named gets the card ID after its name.</summary>
      Private Sub ReadCards(ByVal ParamArray aryNameAndCard As String())
         Using objAnswers As New DialogAnswers
            objAnswers.Act(Function(objDialog As Form)
                              Dim objGrid As DataGridView = objDialog.Controls.OfType(Of DataGridView)().FirstOrDefault()
                              If objGrid Is Nothing Then Return False
                              For Each objRow As DataGridViewRow In objGrid.Rows
                                 For i As Integer = 0 To aryNameAndCard.Length - 1 Step 2
                                    If CStr(objRow.Cells(1).Value) = aryNameAndCard(i) Then objRow.Cells(2).Value = aryNameAndCard(i + 1)
                                 Next
                              Next
                              Return True
                           End Function)
            objAnswers.Button("OK")
            Click("mnuFileImportFromICCardFileSerial")
            Assert.True(objAnswers.AllAnswered)
         End Using
      End Sub

      <Fact>
      Public Sub AnICCardFileGivesTheNamedUsersTheirCardsAndARepeatedCardIsAnError()
         ImportFile("mnuFileImportFromICCardFile", "alice" & vbTab & "0123456789abcdef", "carol" & vbTab & "1111111111111111", "bob" & vbTab & "0123456789ABCDEF")
         With User("alice")
            Assert.Equal("0123456789ABCDEF", .UserAuthData.AuthData)
            Assert.Equal("Felica", .UserAuthData.CardType)
            Assert.Equal("CardAuth", .UserAuthData.DeviceAuthMethod)
            Assert.False(.IsError)
         End With
         ' bob's card is alice's: the card is given but the user is in error.
         Assert.Equal("0123456789ABCDEF", User("bob").UserAuthData.AuthData)
         Assert.True(User("bob").IsError)
      End Sub

      <Fact>
      Public Sub AnICCardFileWithABadLineIsRefusedAndChangesNoUser()
         ImportFile("mnuFileImportFromICCardFile", "alice" & vbTab & "0123456789ABCDEF", "bob" & vbTab & "0123")
         Assert.Equal("", User("alice").UserAuthData.AuthData)
         Assert.Equal(DevEditFlag.REFER, User("alice").EditFlag)
      End Sub

      ''' <summary>Each HID format makes its Wiegand frame from the facility code and the card number.</summary>
      <Theory>
      <InlineData("mnuFileImportFromH10301File", "18", "4660", "0000000002242469")>
      <InlineData("mnuFileImportFromH10302File", "", "123456789", "000000100EB79A2A")>
      <InlineData("mnuFileImportFromH10304File", "1234", "56789", "000000104D21BBAA")>
      Public Sub AHidCardFileGivesTheNamedUserTheCardsFrame(ByVal strMenu As String, ByVal strFacility As String, ByVal strNumber As String, ByVal strFrame As String)
         ImportFile(strMenu, "bob" & vbTab & strFacility & vbTab & strNumber)
         With User("bob")
            Assert.Equal(strFrame, .UserAuthData.AuthData)
            Assert.Equal("Felica", .UserAuthData.CardType)
            Assert.False(.IsError)
            ' Changed, as the user list marks it, and to be written.
            Assert.Equal(DevEditFlag.CHANGE, .EditFlag)
         End With
         Assert.True(WriteEnabled())
         Assert.Equal("", User("alice").UserAuthData.AuthData)
      End Sub

      ''' <summary>A user that the list holds with no name is left out of each card import, which goes on for the others.</summary>
      <Theory>
      <InlineData("mnuFileImportFromICCardFile", "0123456789ABCDEF", "0123456789ABCDEF")>
      <InlineData("mnuFileImportFromH10301File", "18" & vbTab & "4660", "0000000002242469")>
      <InlineData("mnuFileImportFromH10302File", vbTab & "123456789", "000000100EB79A2A")>
      <InlineData("mnuFileImportFromH10304File", "1234" & vbTab & "56789", "000000104D21BBAA")>
      Public Sub ACardFileGivesTheNamedUserItsCardBesideAUserWithNoName(ByVal strMenu As String, ByVal strCard As String, ByVal strAuthData As String)
         Dim objNoName As New DevUserAuth.CUserInfo With {.EditFlag = DevEditFlag.REFER}
         objNoName.AuthUserSetting.UserName = Nothing
         DeviceOf(myView).DeviceData.Authentication.UserCollection.Add(objNoName)

         ImportFile(strMenu, "bob" & vbTab & strCard)

         Assert.Equal(strAuthData, User("bob").UserAuthData.AuthData)
         Assert.Equal("", objNoName.UserAuthData.AuthData)
      End Sub

      <Fact>
      Public Sub CardsReadOneAfterAnotherGoToTheirUsers()
         ReadCards("bob", "FEDCBA9876543210")
         With User("bob")
            Assert.Equal("FEDCBA9876543210", .UserAuthData.AuthData)
            Assert.Equal("Felica", .UserAuthData.CardType)
            Assert.Equal("CardAuth", .UserAuthData.DeviceAuthMethod)
         End With
         Assert.Equal("", User("alice").UserAuthData.AuthData)
      End Sub

      <Fact>
      Public Sub CardsReadOneAfterAnotherMarkAReadUserChangedAndKeepOneAddedInTheWindowNew()
         AddUser("carol")
         ReadCards("bob", "FEDCBA9876543210", "carol", "0011223344556677")
         Assert.Equal(DevEditFlag.CHANGE, User("bob").EditFlag)
         Assert.Equal("0011223344556677", User("carol").UserAuthData.AuthData)
         Assert.Equal(DevEditFlag.NORMAL, User("carol").EditFlag)
         Assert.True(WriteEnabled())
      End Sub

      ''' <summary>Each card import takes the users another one changed, and a user added in the window.</summary>
      <Fact>
      Public Sub EachCardImportTakesUsersAnotherChangedAndOneAddedInTheWindow()
         AddUser("carol")
         ImportFile("mnuFileImportFromICCardFile", "bob" & vbTab & "0123456789ABCDEF", "carol" & vbTab & "1111222233334444")
         Assert.Equal("1111222233334444", User("carol").UserAuthData.AuthData)
         ImportFile("mnuFileImportFromH10302File", "bob" & vbTab & vbTab & "123456789", "carol" & vbTab & vbTab & "123456780")
         Assert.Equal(New String() {"000000100EB79A2A", "000000100EB79A19"}, {User("bob").UserAuthData.AuthData, User("carol").UserAuthData.AuthData})
         ImportFile("mnuFileImportFromH10304File", "bob" & vbTab & "1234" & vbTab & "1002", "carol" & vbTab & "1234" & vbTab & "1003")
         Assert.Equal(New String() {"000000104D2007D4", "000000104D2007D7"}, {User("bob").UserAuthData.AuthData, User("carol").UserAuthData.AuthData})
         Assert.Equal(DevEditFlag.NORMAL, User("carol").EditFlag)
      End Sub

   End Class
End Namespace
