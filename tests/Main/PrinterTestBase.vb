Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Main
Imports DRADEVIO.bt.psa.v4.SdkLibV511s.ComSequence
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psda.Core.DataContainer.BeanDefine
Imports DRADEVIO.bt.psda.pluginAction.PluginImpl

Namespace Main
   ''' <summary>
   ''' The plug-in as the host sets it up (as the launcher does), for the printer stand-in at
   ''' 127.0.0.1 kept in a temporary folder that answers at once.
   ''' </summary>
   Public MustInherit Class PrinterTestBase
      Implements IDisposable

      Protected ReadOnly myFolder As String = Path.Combine(Path.GetTempPath(), "MainTests_" & Guid.NewGuid().ToString("N"))
      Private ReadOnly myOldFolder As String = Environment.GetEnvironmentVariable(CStandInPrinter.FOLDER_VARIABLE)
      Private ReadOnly myOldStep As String = Environment.GetEnvironmentVariable(CStandInPrinter.STEP_VARIABLE)
      ''' <summary>What the plug-ins made here handed to the host through NotifyChangeDeviceManagement.</summary>
      Protected ReadOnly myNotified As New List(Of CDeviceManagementInfo)

      Protected Sub New()
         Directory.CreateDirectory(myFolder)
         Environment.SetEnvironmentVariable(CStandInPrinter.FOLDER_VARIABLE, Path.Combine(myFolder, "printers"))
         Environment.SetEnvironmentVariable(CStandInPrinter.STEP_VARIABLE, "0")
      End Sub

      Public Overridable Sub Dispose() Implements IDisposable.Dispose
         For Each objForm As Form In Enumerable.Reverse(myForms)
            objForm.Dispose()
         Next
         Environment.SetEnvironmentVariable(CStandInPrinter.FOLDER_VARIABLE, myOldFolder)
         Environment.SetEnvironmentVariable(CStandInPrinter.STEP_VARIABLE, myOldStep)
         Directory.Delete(myFolder, True)
      End Sub

      ''' <summary>A plug-in that manages the printer at 127.0.0.1 (address book, administrator and authentication settings) with that administrator password.</summary>
      Protected Function NewPlugin(Optional ByVal strPassword As String = "admin") As CCtrPh10Plugin
         Dim objPlugin As New CCtrPh10Plugin
         objPlugin.DataFolderPath = Global.Tests.Define.DefinitionFilesTests.DataFolder()
         objPlugin.LogFolderPath = Path.Combine(myFolder, "Log")
         objPlugin.HelpFolderPath = Path.Combine(myFolder, "Help")
         objPlugin.CryptoKey = "key"
         objPlugin.MessageBoxTitle = "Tests"
         objPlugin.Template = New Template.CTemplate()
         Directory.CreateDirectory(objPlugin.LogFolderPath)
         Dim objInfo As New CDeviceManagementInfo With {.HostAddress = "127.0.0.1", .RegisterName = "printer", .MarketArea = "Japan"}
         objInfo.AdminInfo.Password = strPassword
         For Each eFunc As CEnumDefine.EFunction In {CEnumDefine.EFunction.Device, CEnumDefine.EFunction.Address, CEnumDefine.EFunction.Admin, CEnumDefine.EFunction.Auth}
            objInfo.LoadConfigList.Add(New CLoadConfig With {.FunctionKind = eFunc, .CanOperate = True, .DoLoad = True, .DoWrite = True})
         Next
         objPlugin.TargetDeviceManagementInfo = objInfo
         AddHandler objPlugin.DeviceManagementChanged, Sub(s, info) myNotified.Add(info)
         Return objPlugin
      End Function

      ''' <summary>
      ''' The printer the plug-in's management info names, new from the factory: with the settings
      ''' of a new device as the plug-in's SaveLocalFile makes them, and the plug-in's password.
      ''' </summary>
      Protected Function NewPrinter(ByVal objPlugin As CCtrPh10Plugin) As CStandInPrinter
         Directory.CreateDirectory(CStandInPrinter.Folder)
         Assert.True(objPlugin.SaveLocalFile("", "", Path.Combine(CStandInPrinter.Folder, CStandInPrinter.FACTORY_FILE), objPlugin.CryptoKey))
         Return CStandInPrinter.Open(objPlugin.TargetDeviceManagementInfo, objPlugin.CryptoKey)
      End Function

      ''' <summary>The windows that OpenWindow opened; Dispose releases them.</summary>
      Protected ReadOnly myForms As New List(Of Form)

      ''' <summary>
      ''' Opens the plug-in's window in an MDI parent as the launcher does (GetDeviceInfoForm,
      ''' SetTargetDevice, Init, Execute), with objMenu as the parent's menu bar when given, and,
      ''' unless told not to, waits until the first load has ended.
      ''' </summary>
      Protected Function OpenWindow(ByVal objPlugin As CCtrPh10Plugin, Optional ByVal blnWait As Boolean = True, Optional ByVal objMenu As MenuStrip = Nothing) As FDeviceView
         Dim objParent As New Form With {.IsMdiContainer = True, .MainMenuStrip = objMenu}
         If objMenu IsNot Nothing Then objParent.Controls.Add(objMenu)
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
         If blnWait Then WaitUntil(Function() objView.CanClose OrElse objView.IsDisposed)
         Return objView
      End Function

      ''' <summary>Lets this thread's window messages run until fnDone holds (at most a minute).</summary>
      Protected Shared Sub WaitUntil(ByVal fnDone As Func(Of Boolean))
         Dim dtmEnd As Date = Now.AddSeconds(60)
         Do Until fnDone()
            Assert.True(Now < dtmEnd, "timed out")
            Application.DoEvents()
            Threading.Thread.Sleep(10)
         Loop
      End Sub

      ''' <summary>The device data the window shows and edits.</summary>
      Protected Shared Function DeviceOf(ByVal objView As FDeviceView) As DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice
         Return CType(GetType(FDeviceView).GetField("m_DeviceInfo", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(objView), DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice)
      End Function

      ''' <summary>Presses the button of that name on the dialog of that name.</summary>
      Protected Shared Function Press(ByVal objForm As Form, ByVal strForm As String, ByVal strButton As String) As Boolean
         If objForm.Name <> strForm Then Return False
         Dim objButton As Button = CType(objForm.Controls.Find(strButton, True).Single(), Button)
         objForm.BeginInvoke(New MethodInvoker(AddressOf objButton.PerformClick))
         Return True
      End Function

      ''' <summary>Writes the window's edits to the printer as a user does (Write, its confirmation, OK) and waits until the write has ended.</summary>
      Protected Shared Sub WriteToPrinter(ByVal objView As FDeviceView)
         Using objAnswers As New Global.Tests.Files.DialogAnswers
            objAnswers.Act(Function(f) Press(f, "FWriteConfirm", "btnWrite"))
            objAnswers.Button("OK")
            CType(objView.Controls.Find("btnWrite_AcsD", True).Single(), Button).PerformClick()
            WaitUntil(Function() objAnswers.AllAnswered AndAlso objView.CanClose)
         End Using
      End Sub

      ''' <summary>Loads the printer's settings into the window again as a user does (Load, its confirmation) and waits until the load has ended.</summary>
      Protected Shared Sub LoadFromPrinter(ByVal objView As FDeviceView)
         Using objAnswers As New Global.Tests.Files.DialogAnswers
            objAnswers.Act(Function(f) Press(f, "FLoadConfirm", "btnLoad_Acs"))
            CType(objView.Controls.Find("btnLoad_AcsD", True).Single(), Button).PerformClick()
            WaitUntil(Function() objAnswers.AllAnswered AndAlso objView.CanClose)
         End Using
      End Sub

      ''' <summary>The window's menu item of that name.</summary>
      Protected Shared Function MenuItem(ByVal objView As FDeviceView, ByVal strName As String) As ToolStripItem
         Return CType(GetType(FDeviceView).GetProperty(strName, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(objView), ToolStripItem)
      End Function

      ''' <summary>Every node of the tree, depth first.</summary>
      Protected Shared Function AllNodes(ByVal objNodes As TreeNodeCollection) As IEnumerable(Of TreeNode)
         Return objNodes.Cast(Of TreeNode)().SelectMany(Function(n) {n}.Concat(AllNodes(n.Nodes)))
      End Function

      ''' <summary>Selects the window's tree node of that function and returns the control of that name in the panel it shows.</summary>
      Protected Shared Function ShowPanel(Of T As Control)(ByVal objView As FDeviceView, ByVal eFunction As CCtrPh10PluginTypes.FunctionTreeNodeType, ByVal strControl As String) As T
         Dim objTree As TreeView = CType(objView.Controls.Find("treFunc", True).Single(), TreeView)
         objTree.SelectedNode = AllNodes(objTree.Nodes).Single(Function(n) eFunction.Equals(n.Tag))
         Return CType(objView.Controls.Find(strControl, True).Single(), T)
      End Function

      ''' <summary>The texts of a list row, column by column.</summary>
      Protected Shared Function Texts(ByVal objItem As ListViewItem) As String()
         Return objItem.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(x) x.Text).ToArray()
      End Function

   End Class
End Namespace
