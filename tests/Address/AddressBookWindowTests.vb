Imports System.Drawing.Imaging
Imports System.Reflection
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Main
Imports DRADEVIO.bt.psa.v4.SdkLibV511s.ComSequence
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common
Imports NodeType = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.CCtrPh10PluginTypes.FunctionTreeNodeType

Namespace Address
   ''' <summary>
   ''' The address book in the window as the host opens it on the printer stand-in: the root
   ''' panel's counts after a load, clearing the book, several speed dials or program keys edited
   ''' together, the refer and icon dialogs of the edit dialogs, deleting a group, a title or page
   ''' name changed alone, and a speed dial or group delete shown in the lists that use it.
   ''' </summary>
   Public Class AddressBookWindowTests
      Inherits Global.Tests.Main.PrinterTestBase

      ''' <summary>A printer whose first two speed dials, first group and first two program keys hold entries, as the printer keeps them.</summary>
      Private Function PrinterWithEntries(ByVal objPlugin As CCtrPh10Plugin) As CStandInPrinter
         ' Fills slots 0 and 1 of the speed dials and program keys, and slot 0 of the groups. The
         ' other slots stay as NewPrinter made them.
         Dim objPrinter As CStandInPrinter = NewPrinter(objPlugin)
         With objPrinter.Device.DeviceData.Address
            For i As Integer = 0 To 1
               .AbbrCollection(i).Name = "Dial" & i
               .AbbrCollection(i).SendConfiguration.AddressInfo.SendMode = "Email"
               .AbbrCollection(i).SendConfiguration.AddressInfo.EmailMode.ToInfo = "dial" & i & "@example.com"
               .AbbrCollection(i).IsEntry = True
               ' The program keys and the group are marked with EditFlag None, not with IsEntry.
               .ProgramKeyCollection(i).Name = "Key" & i
               .ProgramKeyCollection(i).SendConfiguration.AddressInfo.SendMode = "Email"
               .ProgramKeyCollection(i).SendConfiguration.AddressInfo.EmailMode.ToInfo = "key" & i & "@example.com"
               .ProgramKeyCollection(i).EditFlag = CEnumDefine.EEditFlag.None
            Next
            .GroupAbbrCollection(0).Name = "Team"
            .GroupAbbrCollection(0).EditFlag = CEnumDefine.EEditFlag.None
         End With
         ' Saving writes these entries to the printer. The window that OpenWindow then opens reads
         ' them back as a load.
         objPrinter.Save()
         Return objPrinter
      End Function

      ''' <summary>Presses the button of that name in the panel that shows objList.</summary>
      Private Shared Sub Click(ByVal objList As Control, ByVal strButton As String)
         ' Walks up the parents of the list to the AbstractMfpView that holds it, because the
         ' panel buttons are not children of the list. If the list is not inside such a view, the
         ' walk reaches Nothing and the next Parent access throws.
         Dim objPanel As Control = objList
         Do Until TypeOf objPanel Is DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AbstractMfpView
            objPanel = objPanel.Parent
         Loop
         ' Single throws unless the view holds exactly one control of that name.
         CType(objPanel.Controls.Find(strButton, True).Single(), Button).PerformClick()
      End Sub

      ''' <summary>Selects those rows of the list.</summary>
      Private Shared Sub SelectRows(ByVal objList As ListView, ByVal ParamArray aryRows As Integer())
         ' The old selection is cleared first, so only the rows given end up selected. With no
         ' rows given, nothing is selected.
         objList.SelectedItems.Clear()
         For Each intRow As Integer In aryRows
            objList.Items(intRow).Selected = True
         Next
      End Sub

      ''' <summary>Sets the text of the visible control of that name in the dialog.</summary>
      Private Shared Sub Type(ByVal objForm As Form, ByVal strName As String, ByVal strText As String)
         ' A dialog can hold several controls of one name. Only the visible one takes the text,
         ' and First throws if none is visible.
         objForm.Controls.Find(strName, True).First(Function(c) c.Visible).Text = strText
      End Sub

      ''' <summary>Presses that button of the dialog, or Cancel where the dialog does not show the button (the job then ends unfinished).</summary>
      Private Shared Function PressShown(ByVal objForm As Form, ByVal strForm As String, ByVal strButton As String) As Boolean
         ' Returning False leaves every other form to a different answer. This is the same pattern
         ' that every Act function in this class follows.
         If objForm.Name <> strForm Then Return False
         ' Single throws if the dialog has no such button at all. A hidden button only turns the
         ' press into Cancel.
         If Not objForm.Controls.Find(strButton, True).Single().Visible Then Return Press(objForm, strForm, "btnCancel")
         Return Press(objForm, strForm, strButton)
      End Function

      ''' <summary>The title and group button text of each refer dialog that ChooseReferGroup answered.</summary>
      Private ReadOnly myReferTexts As New List(Of String)

      ''' <summary>Chooses a refer group in FSelectRefer or FSelectReferMulti and presses OK.</summary>
      Private Function ChooseReferGroup(ByVal objForm As Form, ByVal strForm As String, ByVal intIndex As Integer) As Boolean
         If objForm.Name <> strForm Then Return False
         ' The dialog title and the radio button text are recorded before anything is changed.
         ' Tests then compare them as "title/text".
         myReferTexts.Add(objForm.Text & "/" & objForm.Controls.Find("rdoGroup_Acs", True).Single().Text)
         ' The group is picked by combo index, and the saved ReferGroupNo is that index plus one.
         ' For example, index 2 is saved as "3", index 4 as "5" and index 6 as "7".
         CType(objForm.Controls.Find("cmbReferGroup", True).Single(), ComboBox).SelectedIndex = intIndex
         CType(objForm.Controls.Find("rdoGroup_Acs", True).Single(), RadioButton).Checked = True
         Return Press(objForm, strForm, "btnOK")
      End Function

      <Fact>
      Public Sub TheRootPanelCountsTheGroupsAndProgramKeysALoadReads()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         PrinterWithEntries(objPlugin)
         Dim objView As FDeviceView = OpenWindow(objPlugin)

         ' PrinterWithEntries filled one group and two program keys, so the root panel shows "1"
         ' and "2".
         Assert.Equal("1", ShowPanel(Of Label)(objView, NodeType.AddressRootType, "lblEntryGroup").Text)
         Assert.Equal("2", ShowPanel(Of Label)(objView, NodeType.AddressRootType, "lblEntryProgram").Text)
      End Sub

      <Fact>
      Public Sub AClearedAddressBookWrittenReadsBackEmpty()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         PrinterWithEntries(objPlugin)
         Dim objView As FDeviceView = OpenWindow(objPlugin)
         ' The root panel is shown before the clear menu item is clicked.
         ShowPanel(Of Label)(objView, NodeType.AddressRootType, "lblEntryAbbr")

         Using objAnswers As New Global.Tests.Files.DialogAnswers
            ' The answers are taken in order. "Yes" answers the clear message, FWriteConfirm is
            ' answered with its write button, and "OK" answers the message that follows.
            objAnswers.Button("Yes")
            objAnswers.Act(Function(f) Press(f, "FWriteConfirm", "btnWrite"))
            objAnswers.Button("OK")
            ' mnuAddressSettingClear is a non-public property of FDeviceView, so it is reached
            ' through reflection.
            CType(GetType(FDeviceView).GetProperty("mnuAddressSettingClear", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(objView, Nothing), ToolStripItem).PerformClick()
            CType(objView.Controls.Find("btnWrite_AcsD", True).Single(), Button).PerformClick()
            ' CanClose is checked beside AllAnswered, so the wait lasts until the window can
            ' close, not just until the last dialog is answered.
            WaitUntil(Function() objAnswers.AllAnswered AndAlso objView.CanClose)
         End Using

         ' A new plugin reads the printer back, and its root panel counts no speed dials.
         Assert.Equal("0", ShowPanel(Of Label)(OpenWindow(NewPlugin()), NodeType.AddressRootType, "lblEntryAbbr").Text)
      End Sub

      <Fact>
      Public Sub SpeedDialsAddedWithTheDefaultSearchKeyAreEditedTogether()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         NewPrinter(objPlugin)
         Dim objView As FDeviceView = OpenWindow(objPlugin)
         ' NewPrinter alone leaves the speed dials empty, so both rows are added through the edit
         ' dialogs.
         Dim lstAbbr As ListView = ShowPanel(Of ListView)(objView, NodeType.AddressSpeedDialType, "lstAbbr")

         Using objAnswers As New Global.Tests.Files.DialogAnswers
            For i As Integer = 0 To 1
               ' strName is declared inside the loop, so each pair of answers captures its own
               ' name, "Dial0" or "Dial1".
               Dim strName As String = "Dial" & i
               ' Editing an empty row first asks for the send mode in FSelectMode, and Email is
               ' picked. FSingleEdit then takes the name and address.
               objAnswers.Act(Function(f)
                                 If f.Name <> "FSelectMode" Then Return False
                                 CType(f.Controls.Find("rdoEmail_Acs", True).Single(), RadioButton).Checked = True
                                 Return Press(f, "FSelectMode", "btnOK")
                              End Function)
               objAnswers.Act(Function(f)
                                 If f.Name <> "FSingleEdit" Then Return False
                                 Type(f, "txtName", strName)
                                 Type(f, "txtAddress", strName & "@example.com")
                                 Return Press(f, "FSingleEdit", "btnOK")
                              End Function)
               SelectRows(lstAbbr, i)
               Click(lstAbbr, "btnEdit_AcsD")
               ' Each row's dialogs must be answered before the next row is edited. Otherwise the
               ' answers of both rows would be queued at once.
               WaitUntil(Function() objAnswers.AllAnswered)
            Next

            ' With two rows selected, the edit opens FMultiEdit instead of FSingleEdit. Checking
            ' chkWellUse_Acs there sets the flag on both speed dials.
            objAnswers.Act(Function(f)
                              If f.Name <> "FMultiEdit" Then Return False
                              CType(f.Controls.Find("chkWellUse_Acs", True).Single(), CheckBox).CheckState = CheckState.Checked
                              Return Press(f, "FMultiEdit", "btnOK")
                           End Function)
            SelectRows(lstAbbr, 0, 1)
            Click(lstAbbr, "btnEdit_AcsD")
            WaitUntil(Function() objAnswers.AllAnswered)
         End Using
         With DeviceOf(objView).DeviceData.Address
            ' WellUse is kept as the string "true", not as a Boolean.
            Assert.Equal("true", .AbbrCollection(0).WellUse)
            Assert.Equal("true", .AbbrCollection(1).WellUse)
         End With
      End Sub

      <Fact>
      Public Sub TheSpeedDialEditOpensTheReferDialogAndOnADeviceWithIconsTheIconDialog()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         Dim objPrinter As CStandInPrinter = PrinterWithEntries(objPlugin)
         ' The IsFEK bit is set and saved again before the window opens, so the device it loads
         ' has the bit on.
         objPrinter.Device.AdminDeviceInfo.EnableFunctionInfo2.FunctionBitStatus.IsFEK = True
         objPrinter.Save()
         ' A photo as the icon dialog takes it: a 48 by 48 bitmap of 24 bits a pixel.
         Dim strPhoto As String = Path.Combine(myFolder, "photo.bmp")
         Using objBitmap As New Drawing.Bitmap(48, 48, PixelFormat.Format24bppRgb)
            objBitmap.Save(strPhoto, ImageFormat.Bmp)
         End Using
         Dim objView As FDeviceView = OpenWindow(objPlugin)
         Dim lstAbbr As ListView = ShowPanel(Of ListView)(objView, NodeType.AddressSpeedDialType, "lstAbbr")

         Using objAnswers As New Global.Tests.Files.DialogAnswers
            ' If the dialog hides btnSetRefer_AcsD, PressShown cancels FSingleEdit. The refer and
            ' icon answers are then never used.
            objAnswers.Act(Function(f) PressShown(f, "FSingleEdit", "btnSetRefer_AcsD"))
            ' Combo index 2 is saved as ReferGroupNo "3".
            objAnswers.Act(Function(f) ChooseReferGroup(f, "FSelectRefer", 2))
            objAnswers.Act(Function(f) PressShown(f, "FSingleEdit", "btnIconSet_AcsD"))
            ' The picture option is chosen and btnPic_AcsD opens a file dialog. FileName answers
            ' it with the path of the bitmap saved above.
            objAnswers.Act(Function(f)
                              If f.Name <> "FWhichIconOrPic" Then Return False
                              CType(f.Controls.Find("rdbPic", True).Single(), RadioButton).Checked = True
                              Return Press(f, "FWhichIconOrPic", "btnPic_AcsD")
                           End Function)
            objAnswers.FileName(strPhoto)
            ' OK on FWhichIconOrPic comes after the file is chosen, then OK on FSingleEdit keeps
            ' the change.
            objAnswers.Act(Function(f) Press(f, "FWhichIconOrPic", "btnOK"))
            objAnswers.Act(Function(f) Press(f, "FSingleEdit", "btnOK"))
            SelectRows(lstAbbr, 0)
            Click(lstAbbr, "btnEdit_AcsD")
            WaitUntil(Function() objAnswers.AllAnswered)
         End Using
         With DeviceOf(objView).DeviceData.Address.AbbrCollection(0)
            ' The refer choice is saved as UseReferLicence "Group" with group "3", and the picture
            ' choice as ImageType "Photo".
            Assert.Equal("Group", .ReferLicence.UseReferLicence)
            Assert.Equal("3", .ReferLicence.ReferGroupNo)
            Assert.Equal("Photo", .SendConfiguration.AddressInfo.ImageType)
         End With
      End Sub

      <Fact>
      Public Sub AnIconChosenForASpeedDialIsWrittenAndShownAgain()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         Dim objPrinter As CStandInPrinter = PrinterWithEntries(objPlugin)
         objPrinter.Device.AdminDeviceInfo.EnableFunctionInfo2.FunctionBitStatus.IsFEK = True
         objPrinter.Save()
         Dim objView As FDeviceView = OpenWindow(objPlugin)
         Dim lstAbbr As ListView = ShowPanel(Of ListView)(objView, NodeType.AddressSpeedDialType, "lstAbbr")

         Using objAnswers As New Global.Tests.Files.DialogAnswers
            ' blnListed is shared by two answers. The FIconSelect answer sets it, and the
            ' FWhichIconOrPic answer after it reads it to press OK or Cancel.
            Dim blnListed As Boolean = False
            objAnswers.Act(Function(f) PressShown(f, "FSingleEdit", "btnIconSet_AcsD"))
            objAnswers.Act(Function(f)
                              If f.Name <> "FWhichIconOrPic" Then Return False
                              CType(f.Controls.Find("rdbIcon", True).Single(), RadioButton).Checked = True
                              Return Press(f, "FWhichIconOrPic", "btnIconSet_AcsD")
                           End Function)
            ' The third icon is chosen; where the chooser lists none, both dialogs are cancelled.
            objAnswers.Act(Function(f)
                              If f.Name <> "FIconSelect" Then Return False
                              Dim lstIcon As ListView = CType(f.Controls.Find("lstvwIcon", True).Single(), ListView)
                              ' More than two items means the third icon, at index 2, exists.
                              blnListed = lstIcon.Items.Count > 2
                              If blnListed Then lstIcon.Items(2).Selected = True
                              Return Press(f, "FIconSelect", If(blnListed, "btnOK", "btnCancel"))
                           End Function)
            objAnswers.Act(Function(f) Press(f, "FWhichIconOrPic", If(blnListed, "btnOK", "btnCancel")))
            objAnswers.Act(Function(f) Press(f, "FSingleEdit", "btnOK"))
            SelectRows(lstAbbr, 0)
            Click(lstAbbr, "btnEdit_AcsD")
            WaitUntil(Function() objAnswers.AllAnswered)
         End Using
         ' Selecting the item at index 2 is saved as IconID "3".
         Assert.Equal("3", DeviceOf(objView).DeviceData.Address.AbbrCollection(0).SendConfiguration.AddressInfo.IconID)
         ' After writing, a new plugin reads the printer back to check that the icon survived the
         ' write.
         WriteToPrinter(objView)

         ' The speed dial read back holds the icon, and its edit dialog opens showing it.
         objView = OpenWindow(NewPlugin())
         lstAbbr = ShowPanel(Of ListView)(objView, NodeType.AddressSpeedDialType, "lstAbbr")
         Dim objIcon As Drawing.Image = Nothing
         Using objAnswers As New Global.Tests.Files.DialogAnswers
            objAnswers.Act(Function(f)
                              If f.Name <> "FSingleEdit" Then Return False
                              ' The image is taken before Cancel is pressed. Cancel leaves the
                              ' speed dial unchanged.
                              objIcon = CType(f.Controls.Find("pctIcon", True).Single(), PictureBox).Image
                              Return Press(f, "FSingleEdit", "btnCancel")
                           End Function)
            SelectRows(lstAbbr, 0)
            Click(lstAbbr, "btnEdit_AcsD")
            WaitUntil(Function() objAnswers.AllAnswered)
         End Using
         Assert.NotNull(objIcon)
      End Sub

      <Fact>
      Public Sub AWebDavSpeedDialWithSslOnAndNoPortIsSavedWithTheSslPort()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         Dim objPrinter As CStandInPrinter = PrinterWithEntries(objPlugin)
         ' The WebDAV entry is saved with SSL on and an empty port before the window loads it.
         With objPrinter.Device.DeviceData.Address.AbbrCollection(0).SendConfiguration.AddressInfo
            .SendMode = "WebDav"
            .WebDavMode.Address = "dav.example.com"
            .WebDavMode.Folder = "scans"
            .WebDavMode.IsSsl = True
            .WebDavMode.PortNo = ""
         End With
         objPrinter.Save()
         Dim objView As FDeviceView = OpenWindow(objPlugin)
         Dim lstAbbr As ListView = ShowPanel(Of ListView)(objView, NodeType.AddressSpeedDialType, "lstAbbr")

         Using objAnswers As New Global.Tests.Files.DialogAnswers
            ' OK is pressed with nothing changed, so any port in the result is filled in by the
            ' edit itself.
            objAnswers.Act(Function(f) Press(f, "FSingleEdit", "btnOK"))
            SelectRows(lstAbbr, 0)
            Click(lstAbbr, "btnEdit_AcsD")
            WaitUntil(Function() objAnswers.AllAnswered)
         End Using
         ' The empty port is saved as "443", the standard HTTPS port.
         Assert.Equal("443", DeviceOf(objView).DeviceData.Address.AbbrCollection(0).SendConfiguration.AddressInfo.WebDavMode.PortNo)
      End Sub

      <Fact>
      Public Sub AGroupReadFromThePrinterIsDeletedAndWritten()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         PrinterWithEntries(objPlugin)
         Dim objView As FDeviceView = OpenWindow(objPlugin)
         Dim lstGroup As ListView = ShowPanel(Of ListView)(objView, NodeType.AddressGroupType, "lstGroup")

         Using objAnswers As New Global.Tests.Files.DialogAnswers
            ' "Yes" answers the confirmation that the delete asks for.
            objAnswers.Button("Yes")
            SelectRows(lstGroup, 0)
            Click(lstGroup, "btnDelete_Acs")
         End Using
         ' Before the write, the deleted group's first column reads "Delete" and the Write button
         ' is enabled.
         Assert.Equal("Delete", lstGroup.Items(0).SubItems(0).Text)
         Assert.True(CType(objView.Controls.Find("btnWrite_AcsD", True).Single(), Button).Enabled)
         WriteToPrinter(objView)

         ' After the write, a new plugin counts no groups on the printer.
         Assert.Equal("0", ShowPanel(Of Label)(OpenWindow(NewPlugin()), NodeType.AddressRootType, "lblEntryGroup").Text)
      End Sub

      ''' <summary>Edits the first title or page name of the list that the panel shows with that edit dialog.</summary>
      Private Shared Sub EditFirstRow(ByVal objList As ListView, ByVal strForm As String, ByVal strText As String, ByVal strName As String)
         ' strText is the name of the text box that gets strName, and strForm names the edit
         ' dialog.
         Using objAnswers As New Global.Tests.Files.DialogAnswers
            objAnswers.Act(Function(f)
                              If f.Name <> strForm Then Return False
                              Type(f, strText, strName)
                              Return Press(f, strForm, "btnOK")
                           End Function)
            SelectRows(objList, 0)
            Click(objList, "btnEdit_AcsD")
            WaitUntil(Function() objAnswers.AllAnswered)
         End Using
      End Sub

      <Fact>
      Public Sub ATitleEditedOrDeletedAloneIsWritten()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         Dim objPrinter As CStandInPrinter = PrinterWithEntries(objPlugin)
         ' The first two scan titles are marked as entries and named after their SubjectNo.
         For Each objTitle As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CSubjectSetting In objPrinter.Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList.Take(2)
            objTitle.IsEntry = True
            objTitle.SubjectTitle = "Title" & objTitle.SubjectNo
         Next
         objPrinter.Save()
         Dim objView As FDeviceView = OpenWindow(objPlugin)
         Dim lstTitle As ListView = ShowPanel(Of ListView)(objView, NodeType.AddressTitleType, "lstTitle")

         EditFirstRow(lstTitle, "FSubjectEdit", "txtMailInfo", "Edited")
         ' The first column shows the change state, "Update" here. Column index 2 holds the title
         ' text.
         Assert.Equal("Update", lstTitle.Items(0).SubItems(0).Text)
         Assert.True(CType(objView.Controls.Find("btnWrite_AcsD", True).Single(), Button).Enabled)
         WriteToPrinter(objView)

         objView = OpenWindow(NewPlugin())
         lstTitle = ShowPanel(Of ListView)(objView, NodeType.AddressTitleType, "lstTitle")
         ' The edited title comes back from the printer in a new window.
         Assert.Equal("Edited", lstTitle.Items(0).SubItems(2).Text)
         Using objAnswers As New Global.Tests.Files.DialogAnswers
            objAnswers.Button("Yes")
            ' The second title is deleted alone and written.
            SelectRows(lstTitle, 1)
            Click(lstTitle, "btnDelete_Acs")
         End Using
         Assert.Equal("Delete", lstTitle.Items(1).SubItems(0).Text)
         Assert.True(CType(objView.Controls.Find("btnWrite_AcsD", True).Single(), Button).Enabled)
         WriteToPrinter(objView)

         ' After the write, the second row's title column is empty.
         Assert.Equal("", ShowPanel(Of ListView)(OpenWindow(NewPlugin()), NodeType.AddressTitleType, "lstTitle").Items(1).SubItems(2).Text)
      End Sub

      <Fact>
      Public Sub APageNameEditedAloneIsWritten()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         PrinterWithEntries(objPlugin)
         Dim objView As FDeviceView = OpenWindow(objPlugin)
         ' The page name panel also names its list "lstTitle".
         Dim lstPage As ListView = ShowPanel(Of ListView)(objView, NodeType.AddressPageName, "lstTitle")

         EditFirstRow(lstPage, "FPageNameEdit", "txtPageName", "Edited")
         Assert.Equal("Update", lstPage.Items(0).SubItems(0).Text)
         Assert.True(CType(objView.Controls.Find("btnWrite_AcsD", True).Single(), Button).Enabled)
         WriteToPrinter(objView)

         Assert.Equal("Edited", ShowPanel(Of ListView)(OpenWindow(NewPlugin()), NodeType.AddressPageName, "lstTitle").Items(0).SubItems(2).Text)
      End Sub

      <Fact>
      Public Sub ASpeedDialDeletedIsTakenOutOfTheProgramKeyThatSendsToIt()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         Dim objPrinter As CStandInPrinter = PrinterWithEntries(objPlugin)
         With objPrinter.Device.DeviceData.Address
            ' Program key 0 is set to send to speed dial 0 by its AbbrNo.
            .ProgramKeyCollection(0).SendConfiguration.AddressInfo.SendMode = "Abbr"
            .ProgramKeyCollection(0).SendConfiguration.AddressInfo.AbbrNo = .AbbrCollection(0).AbbrNo
         End With
         objPrinter.Save()
         Dim objView As FDeviceView = OpenWindow(objPlugin)
         Dim lstAbbr As ListView = ShowPanel(Of ListView)(objView, NodeType.AddressSpeedDialType, "lstAbbr")

         Using objAnswers As New Global.Tests.Files.DialogAnswers
            objAnswers.Button("Yes")
            SelectRows(lstAbbr, 0)
            Click(lstAbbr, "btnDelete_Acs")
         End Using
         WriteToPrinter(objView)

         ' Deleting speed dial 0 takes out program key 0, which sends to it, so one of the two
         ' keys is counted.
         Assert.Equal("1", ShowPanel(Of Label)(OpenWindow(NewPlugin()), NodeType.AddressRootType, "lblEntryProgram").Text)
      End Sub

      <Fact>
      Public Sub TheGroupAndProgramKeyListsShowADeleteAtOnce()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         Dim objPrinter As CStandInPrinter = PrinterWithEntries(objPlugin)
         With objPrinter.Device.DeviceData.Address
            ' Group 0 holds both speed dials, and program key 0 sends to that group.
            .GroupAbbrCollection(0).AbbrNoList.Add(.AbbrCollection(0).AbbrNo)
            .GroupAbbrCollection(0).AbbrNoList.Add(.AbbrCollection(1).AbbrNo)
            .ProgramKeyCollection(0).SendConfiguration.AddressInfo.SendMode = "GroupAbbr"
            .ProgramKeyCollection(0).SendConfiguration.AddressInfo.GroupAbbrNo = .GroupAbbrCollection(0).GroupAbbrNo
         End With
         objPrinter.Save()
         Dim objView As FDeviceView = OpenWindow(objPlugin)
         ' The program key and group panels are shown once before any delete, so their lists
         ' already exist when the deletes change them.
         ShowPanel(Of ListView)(objView, NodeType.AddressProgramType, "lstProgram")
         ShowPanel(Of ListView)(objView, NodeType.AddressGroupType, "lstGroup")
         Dim lstAbbr As ListView = ShowPanel(Of ListView)(objView, NodeType.AddressSpeedDialType, "lstAbbr")

         ' The speed dial delete takes the first speed dial out of the group, which the group list shows.
         Using objAnswers As New Global.Tests.Files.DialogAnswers
            objAnswers.Button("Yes")
            SelectRows(lstAbbr, 0)
            Click(lstAbbr, "btnDelete_Acs")
         End Using
         Dim lstGroup As ListView = ShowPanel(Of ListView)(objView, NodeType.AddressGroupType, "lstGroup")
         ' The group loses one member and stays an entry, so its row reads "Update".
         Assert.Equal("Update", lstGroup.Items(0).SubItems(0).Text)

         ' The group delete clears the program key that sends to the group, which the program key list counts.
         Using objAnswers As New Global.Tests.Files.DialogAnswers
            objAnswers.Button("Yes")
            SelectRows(lstGroup, 0)
            Click(lstGroup, "btnDelete_Acs")
         End Using
         ' Deleting the group clears program key 0, leaving one counted key.
         Assert.Equal("1 / 400", ShowPanel(Of Label)(objView, NodeType.AddressProgramType, "lblProgramItemCount").Text)
      End Sub

      <Fact>
      Public Sub TheProgramKeyEditOpensTheReferDialog()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         PrinterWithEntries(objPlugin)
         Dim objView As FDeviceView = OpenWindow(objPlugin)
         Dim lstProgram As ListView = ShowPanel(Of ListView)(objView, NodeType.AddressProgramType, "lstProgram")

         Using objAnswers As New Global.Tests.Files.DialogAnswers
            ' The program key dialog uses btnReferenceSet, not the speed dial dialog's
            ' btnSetRefer_AcsD.
            objAnswers.Act(Function(f) PressShown(f, "FSingleEdit", "btnReferenceSet"))
            ' Combo index 4 is saved as ReferGroupNo "5".
            objAnswers.Act(Function(f) ChooseReferGroup(f, "FSelectRefer", 4))
            objAnswers.Act(Function(f) Press(f, "FSingleEdit", "btnOK"))
            SelectRows(lstProgram, 0)
            Click(lstProgram, "btnEdit_AcsD")
            WaitUntil(Function() objAnswers.AllAnswered)
         End Using
         With DeviceOf(objView).DeviceData.Address.ProgramKeyCollection(0).ReferLicence
            Assert.Equal("Group", .UseReferLicence)
            Assert.Equal("5", .ReferGroupNo)
         End With
         ' The edited key's row shows the update label.
         Assert.Equal("Update", lstProgram.Items(0).SubItems(0).Text)
         ' The list has one entry, which shows that exactly one refer dialog was answered, with
         ' this title and this radio text.
         Assert.Equal({"Select Refer/Reference Allowed Group"}, myReferTexts)
      End Sub

      <Fact>
      Public Sub APageCountTypedInAProgramKeysScanSettingIsSaved()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         PrinterWithEntries(objPlugin)
         Dim objView As FDeviceView = OpenWindow(objPlugin)
         Dim lstProgram As ListView = ShowPanel(Of ListView)(objView, NodeType.AddressProgramType, "lstProgram")

         Using objAnswers As New Global.Tests.Files.DialogAnswers
            ' Press is used here, not PressShown, so the scan setting button is expected to be
            ' shown.
            objAnswers.Act(Function(f) Press(f, "FSingleEdit", "btnScanSetting_AcsD"))
            objAnswers.Act(Function(f)
                              If f.Name <> "FScanSetting" Then Return False
                              ' Single file format is chosen inside ctlFileFormat and a page unit
                              ' of 5 is typed. rdoEntryOn_Acs is checked first.
                              CType(f.Controls.Find("rdoEntryOn_Acs", True).Single(), RadioButton).Checked = True
                              Dim ctlFileFormat As Control = f.Controls.Find("ctlFileFormat", True).Single()
                              CType(ctlFileFormat.Controls.Find("rdoSingle_Acs", True).Single(), RadioButton).Checked = True
                              ctlFileFormat.Controls.Find("txtPageUnit_Asc", True).Single().Text = "5"
                              Return Press(f, "FScanSetting", "btnOK")
                           End Function)
            objAnswers.Act(Function(f) Press(f, "FSingleEdit", "btnOK"))
            SelectRows(lstProgram, 0)
            Click(lstProgram, "btnEdit_AcsD")
            WaitUntil(Function() objAnswers.AllAnswered)
         End Using
         ' The typed page count is kept as the string "5" in ScanConfiguration.PageUnit.
         Assert.Equal("5", DeviceOf(objView).DeviceData.Address.ProgramKeyCollection(0).ScanConfiguration.PageUnit)
      End Sub

      <Fact>
      Public Sub EditingSeveralProgramKeysSetsOneReferGroupOnEach()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         PrinterWithEntries(objPlugin)
         Dim objView As FDeviceView = OpenWindow(objPlugin)
         Dim lstProgram As ListView = ShowPanel(Of ListView)(objView, NodeType.AddressProgramType, "lstProgram")

         Using objAnswers As New Global.Tests.Files.DialogAnswers
            ' Editing two program keys goes straight to FSelectReferMulti, and no FSingleEdit or
            ' FMultiEdit is answered. Index 6 is saved as "7".
            objAnswers.Act(Function(f) ChooseReferGroup(f, "FSelectReferMulti", 6))
            SelectRows(lstProgram, 0, 1)
            Click(lstProgram, "btnEdit_AcsD")
            WaitUntil(Function() objAnswers.AllAnswered)
         End Using
         For i As Integer = 0 To 1
            With DeviceOf(objView).DeviceData.Address.ProgramKeyCollection(i)
               Assert.Equal("Group", .ReferLicence.UseReferLicence)
               Assert.Equal("7", .ReferLicence.ReferGroupNo)
               ' Both keys go from EditFlag None to UnchangedEdit.
               Assert.Equal(CEnumDefine.EEditFlag.UnchangedEdit, .EditFlag)
            End With
         Next
         ' As with the single edit, only one refer dialog was answered, this time
         ' FSelectReferMulti.
         Assert.Equal({"Select Refer Multi/Reference Allowed Group"}, myReferTexts)
      End Sub

   End Class
End Namespace
