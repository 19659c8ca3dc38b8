Imports System.Reflection
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Main
Imports DRADEVIO.bt.psa.v4.SdkLibV511s.ComSequence
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DevAddress = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address
Imports DevUserAuth = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth
Imports OldDeviceGui = DRADEVIO.bt.psa.v2.Library.DeviceImportLib.GUI

Namespace Files
   ''' <summary>
   ''' "Import from an old device" from the File menu of the window (CDeviceAccess through the
   ''' host's device import, which reads the other printer): its speed dials of the send modes this
   ''' printer has fill the empty slots, its departments that this printer lacks join the list with
   ''' printing and colour sending allowed, and a printer that does not answer is reported and
   ''' adds nothing.
   ''' </summary>
   Public Class OldDeviceImportTests
      Inherits Global.Tests.Main.PrinterTestBase

      Private Const OLD_DEVICE As String = "127.0.0.2"
      Private myView As FDeviceView

      ''' <summary>
      ''' The window on a new printer (empty speed-dial slots) with the department Sales, beside
      ''' an old printer that holds the speed dials Office (i-fax) and Sales (e-mail) and the
      ''' departments Sales and Support.
      ''' </summary>
      Public Sub New()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         Dim objPrinter As CStandInPrinter = NewPrinter(objPlugin)
         With objPrinter.Device.DeviceData
            .Authentication.AuthCapability.MaxEntry = "100"
            .Authentication.AuthSetting.AuthMode.AuthType = "None"
            .Authentication.AuthSetting.TrackMode.TrackType = "Account"
            .Authentication.TrackCollection.Add(NewTrack("Sales", "1111"))
         End With
         objPrinter.Save()

         Dim objOld As CStandInPrinter = CStandInPrinter.Open(New CDeviceManagementInfo With {.HostAddress = OLD_DEVICE}, objPlugin.CryptoKey)
         With objOld.Device.DeviceData
            ' Its first two slots hold entries, the others are empty.
            .Address.AbbrCollection(0) = NewAbbr("001", "Office", "Ifax")
            .Address.AbbrCollection(1) = NewAbbr("002", "Sales", "Email")
            .Authentication.TrackCollection.Add(NewTrack("Sales", "2222"))
            .Authentication.TrackCollection.Add(NewTrack("Support", "3333"))
         End With
         objOld.Save()

         myView = OpenWindow(objPlugin)
      End Sub

      Private Shared Function NewAbbr(ByVal strNo As String, ByVal strName As String, ByVal strSendMode As String) As DevAddress.CAbbr
         Dim objAbbr As New DevAddress.CAbbr With {.AbbrNo = strNo, .Name = strName, .IsEntry = True}
         With objAbbr.SendConfiguration.AddressInfo
            .SendMode = strSendMode
            .EmailMode.ToInfo = "sales@example.com"
            .IfaxMode.ToInfo = "office@example.com"
         End With
         Return objAbbr
      End Function

      Private Shared Function NewTrack(ByVal strName As String, ByVal strPassword As String) As DevUserAuth.CTrackInfo
         Dim objTrack As New DevUserAuth.CTrackInfo With {.IsEntry = True}
         objTrack.TrackSetting.TrackName = strName
         objTrack.TrackSetting.TrackPassword = strPassword
         Return objTrack
      End Function

      ''' <summary>
      ''' Shows the list of that function and chooses "Import from an old device", giving the address
      ''' and then pressing the buttons of the messages that follow; all must be asked for.
      ''' </summary>
      Private Sub Import(ByVal eFunction As CCtrPh10PluginTypes.FunctionTreeNodeType, ByVal strAddress As String, ByVal ParamArray aryButtons As String())
         Dim objTree As TreeView = CType(myView.Controls.Find("treFunc", True).Single(), TreeView)
         objTree.SelectedNode = AllNodes(objTree.Nodes).Single(Function(n) eFunction.Equals(n.Tag))
         Dim objItem As ToolStripItem = CType(GetType(FDeviceView).GetProperty("mnuFileImportFromDevice", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(myView, Nothing), ToolStripItem)
         Assert.True(objItem.Enabled)
         Using objAnswers As New DialogAnswers
            objAnswers.Act(Function(objForm As Form)
                              Dim objAddress As OldDeviceGui.FDeviceAddress = TryCast(objForm, OldDeviceGui.FDeviceAddress)
                              If objAddress Is Nothing Then Return False
                              objAddress.Address = strAddress
                              Return True
                           End Function)
            objAnswers.Button("OK")
            For Each strButton As String In aryButtons
               objAnswers.Button(strButton)
            Next
            objItem.PerformClick()
            Assert.True(objAnswers.AllAnswered)
         End Using
      End Sub

      <Fact>
      Public Sub TheOldDevicesSpeedDialsOfModesThisPrinterHasFillTheEmptySlots()
         Import(CCtrPh10PluginTypes.FunctionTreeNodeType.AddressSpeedDialType, OLD_DEVICE)

         With DeviceOf(myView).DeviceData.Address
            ' This printer has no i-fax: Office is left out and Sales takes the first empty slot.
            Assert.Equal("Sales", .AbbrCollection(0).Name)
            Assert.Equal("001", .AbbrCollection(0).AbbrNo)
            Assert.Equal("sales@example.com", .AbbrCollection(0).SendConfiguration.AddressInfo.EmailMode.ToInfo)
            Assert.Equal(CEnumDefine.EEditFlag.Add, .AbbrCollection(0).EditFlag)
            Assert.Equal(CEnumDefine.EEditFlag.EmptyCanPaste, .AbbrCollection(1).EditFlag)
         End With
      End Sub

      <Fact>
      Public Sub TheOldDevicesDepartmentsThisPrinterLacksJoinTheList()
         Import(CCtrPh10PluginTypes.FunctionTreeNodeType.AuthAccountType, OLD_DEVICE)

         With DeviceOf(myView).DeviceData.Authentication.TrackCollection
            Assert.Equal(2, .Count)
            Assert.Equal("1111", .Item(0).TrackSetting.TrackPassword)
            With .Item(1)
               Assert.Equal("Support", .TrackSetting.TrackName)
               Assert.Equal("3333", .TrackSetting.TrackPassword)
               Assert.Equal(CEnumDefine.EEditFlag.eAdd, .EditFlag)
               Assert.True(.TrackSetting.BwPrint.IsPrint)
               Assert.True(.TrackSetting.ColorSend.IsSend)
            End With
         End With
      End Sub

      <Fact>
      Public Sub APrinterThatDoesNotAnswerIsReportedAndAddsNothing()
         Import(CCtrPh10PluginTypes.FunctionTreeNodeType.AddressSpeedDialType, "127.0.0.3", "OK")

         For Each objAbbr As DevAddress.CAbbr In DeviceOf(myView).DeviceData.Address.AbbrCollection
            Assert.Equal(CEnumDefine.EEditFlag.EmptyCanPaste, objAbbr.EditFlag)
            Assert.Equal("", objAbbr.Name)
         Next
      End Sub

   End Class
End Namespace
