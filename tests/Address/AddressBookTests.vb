Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant.Fixed
Imports DevAddress = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common

Namespace Address
   ''' <summary>
   ''' The address book on a device built here: a speed dial checked as the edit dialogs check it
   ''' (Define/Valid/Address through Validater), and "clear all destinations"
   ''' (Utility.CAddressSetting.AllClear) as the File menu runs it, and the list that a program
   ''' key's speed dial is picked from.
   ''' </summary>
   Public Class AddressBookTests

      ''' <summary>
      ''' The definition files are loaded before Validater.InitAddress_Abbr runs, so every test in
      ''' this class starts with the address rules set up. xUnit builds a new instance of the class
      ''' for each test, so this runs once per test.
      ''' </summary>
      Public Sub New()
         Global.Tests.Define.DefinitionFilesTests.InitDefinitions()
         Validater.InitAddress_Abbr(False)
      End Sub

      ''' <summary>
      ''' Builds an email speed dial with a fixed send mode and recipient. Each test then changes
      ''' only the field it checks.
      ''' </summary>
      Private Shared Function NewEmail(ByVal strNo As String, ByVal strName As String, ByVal eFlag As CEnumDefine.EEditFlag) As DevAddress.CAbbr
         Dim objAbbr As New DevAddress.CAbbr
         objAbbr.AbbrNo = strNo
         objAbbr.Name = strName
         objAbbr.SendConfiguration.AddressInfo.SendMode = "Email"
         objAbbr.SendConfiguration.AddressInfo.EmailMode.ToInfo = "sales@example.com"
         objAbbr.EditFlag = eFlag
         Return objAbbr
      End Function

      <Fact>
      Public Sub AFaxNumberWithLettersAndAnFtpPortOutOfRangeAreRefused()
         ' Starts from a valid email entry and switches it to Fax. The phone number "03-12ab"
         ' holds letters, so it fails the fax number check.
         Dim objAbbr As DevAddress.CAbbr = NewEmail("2", "Office", CEnumDefine.EEditFlag.Add)
         objAbbr.SendConfiguration.AddressInfo.SendMode = "Fax"
         objAbbr.SendConfiguration.AddressInfo.FaxMode.PhoneNumber = "03-12ab"
         Assert.False(Validater.Execute(objAbbr, False))
         ' ErrorItem_ABBR names the field that made Execute return False. The test uses it to show
         ' that the refusal comes from the phone number and not from some other field.
         Assert.Equal(ABBR.SendConfiguration_AddressInfo_FaxMode_PhoneNumber, Validater.ErrorItem_ABBR)

         ' The same entry is reused as an FTP entry. Its port "70000" is above 65535, the highest
         ' TCP port number, and the address is set so that only the port is wrong.
         objAbbr.SendConfiguration.AddressInfo.SendMode = "Ftp"
         objAbbr.SendConfiguration.AddressInfo.FtpServerMode.Address = "ftp.example.com"
         objAbbr.SendConfiguration.AddressInfo.FtpServerMode.PortNo = "70000"
         Assert.False(Validater.Execute(objAbbr, False))
         Assert.Equal(ABBR.SendConfiguration_AddressInfo_FtpServerMode_PortNo, Validater.ErrorItem_ABBR)
      End Sub

      <Fact>
      Public Sub ClearingAllDestinationsEmptiesTheEntriesAndMarksThemForTheDevice()
         ' AllClear takes both address sets, so each slot has an entry at the same index in both
         ' collections.
         Dim objDevice As New DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice
         ' Slot 1 holds an entry read from the device, slot 2 one added in this session.
         objDevice.DeviceDataB02.Address.AbbrCollection.Add(NewEmail("1", "Sales", CEnumDefine.EEditFlag.Entried))
         objDevice.DeviceDataB02.Address.AbbrCollection.Add(New DevAddress.CAbbr With {.AbbrNo = "2", .EditFlag = CEnumDefine.EEditFlag.EmptyCanPaste})
         objDevice.DeviceData.Address.AbbrCollection.Add(NewEmail("1", "Sales", CEnumDefine.EEditFlag.Entried))
         objDevice.DeviceData.Address.AbbrCollection.Add(NewEmail("2", "Support", CEnumDefine.EEditFlag.Add))

         ' DeviceData.Address is the book being cleared, and DeviceDataB02.Address is passed
         ' beside it.
         Utility.CAddressSetting.AllClear(objDevice.DeviceData.Address, objDevice.DeviceDataB02.Address)

         ' Both slots lose their entry. The one whose DeviceDataB02 counterpart is Entried becomes
         ' Modify, and its name is emptied. The one whose counterpart is EmptyCanPaste becomes
         ' NoEdit.
         With objDevice.DeviceData.Address.AbbrCollection
            Assert.False(.Item(0).IsEntry)
            Assert.Equal("", .Item(0).Name)
            Assert.Equal(CEnumDefine.EEditFlag.Modify, .Item(0).EditFlag)
            Assert.False(.Item(1).IsEntry)
            Assert.Equal(CEnumDefine.EEditFlag.NoEdit, .Item(1).EditFlag)
         End With
      End Sub

      <Fact>
      Public Sub TheSpeedDialPickListNamesItsColumns()
         Dim objDevice As New DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice
         ' IsEntry is set so that the pick list has one speed dial row to show.
         Dim objAbbr As DevAddress.CAbbr = NewEmail("1", "Sales", CEnumDefine.EEditFlag.None)
         objAbbr.IsEntry = True
         objDevice.DeviceData.Address.AbbrCollection.Add(objAbbr)
         Dim objParam As New CParameterInfo(New DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, "", Global.Tests.Define.DefinitionFilesTests.DataFolder(), "", objDevice)
         Dim lstColumns As New List(Of String)
         ' The control sits on a shown form before InitControl and ObjectToGUI run. The Using
         ' block disposes both when the test ends.
         Using objForm As New Form, ctlDial As New UCtlSelectDial
            objForm.Controls.Add(ctlDial)
            objForm.Show()
            ctlDial.InitControl()
            ctlDial.ObjectToGUI(New DevAddress.Parameter.CAddressInfo, objParam, objDevice)
            Using objAnswers As New Global.Tests.Files.DialogAnswers
               ' The answer returns False for any form other than FSelectList. For FSelectList it
               ' copies the header texts of the lstData ListView and returns True.
               objAnswers.Act(Function(f)
                                 If f.Name <> "FSelectList" Then Return False
                                 lstColumns.AddRange(CType(f.Controls.Find("lstData", True).Single(), ListView).Columns.Cast(Of ColumnHeader)().Select(Function(c) c.Text))
                                 ' The close is posted with BeginInvoke, so it runs after this
                                 ' answer returns. The pick list is then shut from its own message
                                 ' loop and does not close in the middle of the answer.
                                 f.BeginInvoke(New MethodInvoker(AddressOf f.Close))
                                 Return True
                              End Function)
               ' Clicking btnSelect_AcsD opens the speed dial pick list that the answer above
               ' reads.
               CType(ctlDial.Controls.Find("btnSelect_AcsD", True).Single(), Button).PerformClick()
            End Using
         End Using
         ' The pick list has exactly two columns, "No" and "Name", in that order.
         Assert.Equal({"No", "Name"}, lstColumns)
      End Sub

   End Class
End Namespace
