Imports System.Reflection
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Main
Imports DRADEVIO.bt.psa.v4.SdkLibV511s.ComSequence
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminInfo.Status
Imports DRADEVIO.bt.psda.Core.DataContainer.BeanDefine
Imports DRADEVIO.bt.psda.pluginAction.PluginImpl
Imports DevCDevice = DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice

Namespace Main
   ''' <summary>
   ''' The window as the host opens it (GetDeviceInfoForm, SetTargetDevice, Init, Execute, as the
   ''' launcher does): the first load from the printer, and a write read back by a new load.
   ''' </summary>
   Public Class MainWindowTests
      Inherits PrinterTestBase

      Private ReadOnly myForms As New List(Of Form)

      Public Overrides Sub Dispose()
         For Each objForm As Form In Enumerable.Reverse(myForms)
            objForm.Dispose()
         Next
         MyBase.Dispose()
      End Sub

      ''' <summary>Opens the plug-in's window in an MDI parent as the launcher does and waits until the first load has ended.</summary>
      Private Function OpenWindow(ByVal objPlugin As CCtrPh10Plugin) As FDeviceView
         Dim objParent As New Form With {.IsMdiContainer = True}
         myForms.Add(objParent)
         objParent.Show()
         Dim objView As FDeviceView = CType(objPlugin.GetDeviceInfoForm(), FDeviceView)
         myForms.Add(objView)
         objView.MdiParent = objParent
         objView.Show()
         Dim objAction As pluginAction = objView
         Dim objDevice As New Bean()
         objDevice.SetValue("Key", "127.0.0.1")
         objDevice.SetValue("RegistrationName", "127.0.0.1")
         objAction.SetTargetDevice(objDevice)
         Dim objContext As New Bean()
         objContext.SetValue("pluginid", "CtrPh10Plugin")
         objContext.SetValue("extensionid", "DeviceSetting")
         objContext.SetValue("actionid", "Open")
         objAction.Init(objContext, New Bean())
         objAction.Execute(objParent)
         ' The load runs on a worker thread; its end (endLoad, on this thread) lets the window close again.
         WaitUntil(Function() objView.CanClose OrElse objView.IsDisposed)
         Return objView
      End Function

      Private Shared Sub WaitUntil(ByVal fnDone As Func(Of Boolean))
         Dim dtmEnd As Date = Now.AddSeconds(60)
         Do Until fnDone()
            Assert.True(Now < dtmEnd, "timed out")
            Application.DoEvents()
            Threading.Thread.Sleep(10)
         Loop
      End Sub

      ''' <summary>The device data the window shows and edits.</summary>
      Private Shared Function DeviceOf(ByVal objView As FDeviceView) As DevCDevice
         Return CType(GetType(FDeviceView).GetField("m_DeviceInfo", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(objView), DevCDevice)
      End Function

      ''' <summary>Presses the button of that name on the dialog of that name.</summary>
      Private Shared Function Press(ByVal objForm As Form, ByVal strForm As String, ByVal strButton As String) As Boolean
         If objForm.Name <> strForm Then Return False
         Dim objButton As Button = CType(objForm.Controls.Find(strButton, True).Single(), Button)
         objForm.BeginInvoke(New MethodInvoker(AddressOf objButton.PerformClick))
         Return True
      End Function

      <Fact>
      Public Sub LoadShowsThePrintersValues()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         Dim objPrinter As CStandInPrinter = NewPrinter(objPlugin)
         objPrinter.Device.DeviceData.Address.AbbrCollection(0).Name = "Sales"
         objPrinter.Device.AdminDeviceInfo.PrinterStatus = CPrinterStatus.EDevicePrinterStatus.Offline
         objPrinter.Save()

         Dim objView As FDeviceView = OpenWindow(objPlugin)
         Assert.False(objView.IsDisposed)
         Assert.Equal("Sales", DeviceOf(objView).DeviceData.Address.AbbrCollection(0).Name)
         ' The device information panel that the window shows first lists the printer's status.
         Dim objStatus As ListView = CType(objView.Controls.Find("lstDeviceStatus", True).Single(), ListView)
         Assert.Equal("Offline", objStatus.Items(0).SubItems(1).Text)
      End Sub

      <Fact>
      Public Sub AnEditWrittenIsReadBackByANewLoad()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         Dim objPrinter As CStandInPrinter = NewPrinter(objPlugin)
         With objPrinter.Device.DeviceData.Address.AbbrCollection(0)
            .Name = "Sales"
            .SendConfiguration.AddressInfo.SendMode = "Email"
            .SendConfiguration.AddressInfo.EmailMode.ToInfo = "sales@example.com"
            .IsEntry = True
         End With
         objPrinter.Save()
         Dim objView As FDeviceView = OpenWindow(objPlugin)
         Assert.Equal("Sales", DeviceOf(objView).DeviceData.Address.AbbrCollection(0).Name)

         ' The user deletes the first speed dial in its panel and writes to the printer.
         Dim objTree As TreeView = CType(objView.Controls.Find("treFunc", True).Single(), TreeView)
         objTree.SelectedNode = AllNodes(objTree.Nodes).Single(Function(n) CCtrPh10PluginTypes.FunctionTreeNodeType.AddressSpeedDialType.Equals(n.Tag))
         Dim lstAbbr As ListView = CType(objView.Controls.Find("lstAbbr", True).Single(), ListView)
         lstAbbr.Items(0).Selected = True
         Using objAnswers As New Global.Tests.Files.DialogAnswers
            objAnswers.Button("Yes")
            objAnswers.Act(Function(f) Press(f, "FWriteConfirm", "btnWrite"))
            objAnswers.Button("OK")
            CType(objView.Controls.Find("btnDelete_Acs", True).Single(), Button).PerformClick()
            CType(objView.Controls.Find("btnWrite_AcsD", True).Single(), Button).PerformClick()
            WaitUntil(Function() objAnswers.AllAnswered AndAlso objView.CanClose)
         End Using
         Assert.False(objView.IsDisposed)

         With DeviceOf(OpenWindow(NewPlugin())).DeviceData.Address.AbbrCollection(0)
            Assert.False(.IsEntry)
            Assert.Equal("", .Name)
         End With
      End Sub

      Private Shared Function AllNodes(ByVal objNodes As TreeNodeCollection) As IEnumerable(Of TreeNode)
         Return objNodes.Cast(Of TreeNode)().SelectMany(Function(n) {n}.Concat(AllNodes(n.Nodes)))
      End Function

      <Fact>
      Public Sub AReloadShowsWhatThePrinterHoldsNowAndTellsTheHost()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         NewPrinter(objPlugin)
         Dim objView As FDeviceView = OpenWindow(objPlugin)
         ' Someone else changes the printer meanwhile.
         Dim objPrinter As CStandInPrinter = CStandInPrinter.Open(objPlugin.TargetDeviceManagementInfo)
         objPrinter.Device.DeviceData.Address.AbbrCollection(0).Name = "Support"
         objPrinter.Save()
         myNotified.Clear()

         Using objAnswers As New Global.Tests.Files.DialogAnswers
            objAnswers.Act(Function(f) Press(f, "FLoadConfirm", "btnLoad_Acs"))
            CType(objView.Controls.Find("btnLoad_AcsD", True).Single(), Button).PerformClick()
            WaitUntil(Function() objAnswers.AllAnswered AndAlso objView.CanClose)
         End Using
         Assert.Equal("Support", DeviceOf(objView).DeviceData.Address.AbbrCollection(0).Name)
         Assert.NotEmpty(myNotified)
         Assert.NotEqual(Date.MinValue, myNotified.Last().LoadConfigList.ItemByFunction(DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.CEnumDefine.EFunction.Device).LastAccessDate)
      End Sub

      <Fact>
      Public Sub ClosingTheWindowTellsTheHost()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         NewPrinter(objPlugin)
         Dim lstClosed As New List(Of String)
         AddHandler objPlugin.PluginClosed, Sub(s, strMac, strHost) lstClosed.Add(strHost)
         Dim objView As FDeviceView = OpenWindow(objPlugin)
         Dim blnExit As Boolean = False
         AddHandler CType(objView, pluginAction).OnExit, Sub(s, e) blnExit = True

         Assert.True(CType(objView, pluginAction).ConfirmQuit())
         ' Nothing was edited: the window closes without asking.
         Using objAnswers As New Global.Tests.Files.DialogAnswers
            objAnswers.Button("No")
            objView.Close()
            Assert.False(objAnswers.AllAnswered)
         End Using
         Assert.Equal({"127.0.0.1"}, lstClosed)
         Assert.True(blnExit)
      End Sub

   End Class
End Namespace
