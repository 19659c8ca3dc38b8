Imports System.Reflection
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Main
Imports DRADEVIO.bt.psa.v4.SdkLibV511s.ComSequence
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psda.Core.DataContainer.BeanDefine
Imports DRADEVIO.bt.psda.pluginAction.PluginImpl
Imports DevCDevice = DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminInfo.Status

Namespace Main
   ''' <summary>
   ''' The window as the host opens it (GetDeviceInfoForm, SetTargetDevice, Init, Execute, as the
   ''' launcher does) on a printer stand-in kept in a temporary folder.
   ''' </summary>
   Public Class MainWindowTests
      Implements IDisposable

      Private ReadOnly myFolder As String = Path.Combine(Path.GetTempPath(), "MainTests_" & Guid.NewGuid().ToString("N"))
      Private ReadOnly myOldFolder As String = Environment.GetEnvironmentVariable(CStandInPrinter.FOLDER_VARIABLE)
      Private ReadOnly myOldStep As String = Environment.GetEnvironmentVariable(CStandInPrinter.STEP_VARIABLE)
      Private ReadOnly myForms As New List(Of Form)
      Private ReadOnly myNotified As New List(Of CDeviceManagementInfo)

      Public Sub New()
         Directory.CreateDirectory(myFolder)
         Environment.SetEnvironmentVariable(CStandInPrinter.FOLDER_VARIABLE, Path.Combine(myFolder, "printers"))
         Environment.SetEnvironmentVariable(CStandInPrinter.STEP_VARIABLE, "0")
      End Sub

      Public Sub Dispose() Implements IDisposable.Dispose
         For Each objForm As Form In Enumerable.Reverse(myForms)
            objForm.Dispose()
         Next
         Environment.SetEnvironmentVariable(CStandInPrinter.FOLDER_VARIABLE, myOldFolder)
         Environment.SetEnvironmentVariable(CStandInPrinter.STEP_VARIABLE, myOldStep)
         Directory.Delete(myFolder, True)
      End Sub

      ''' <summary>The plug-in as the host sets it up, for the printer at 127.0.0.1.</summary>
      Private Function NewPlugin(Optional ByVal strPassword As String = "admin") As CCtrPh10Plugin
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

      ''' <summary>Opens the window as the launcher does and waits until the first load has ended.</summary>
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

      ''' <summary>The device data the window works on.</summary>
      Private Shared Function DeviceOf(ByVal objView As FDeviceView) As DevCDevice
         Return CType(GetType(FDeviceView).GetField("m_DeviceInfo", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(objView), DevCDevice)
      End Function

      Private Shared Sub DumpControls(c As Control, ind As String)
         Console.WriteLine(ind & c.GetType().Name & " " & c.Name & " " & c.Visible)
         For Each x As Control In c.Controls
            DumpControls(x, ind & "  ")
         Next
      End Sub

      <Fact>
      Public Sub LoadShowsThePrintersValues()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         Dim objPrinter As CStandInPrinter = CStandInPrinter.Open(objPlugin.TargetDeviceManagementInfo)
         objPrinter.Device.DeviceData.Address.AbbrCollection.Add(New CAbbr With {.AbbrNo = "1", .Name = "Sales"})
         objPrinter.Device.AdminDeviceInfo.PrinterStatus = CPrinterStatus.EDevicePrinterStatus.Offline
         objPrinter.Save()

         Dim objView As FDeviceView = OpenWindow(objPlugin)
         Assert.False(objView.IsDisposed)
         Dim objAbbr As CAbbr = DeviceOf(objView).DeviceData.Address.AbbrCollection(0)
         Assert.Equal("Sales", objAbbr.Name)
         DumpControls(objView, "")
         ' The device information panel that the window shows first lists the printer's status.
         Dim objStatus As ListView = CType(objView.Controls.Find("lstDeviceStatus", True).Single(), ListView)
         Assert.Equal("Offline", objStatus.Items(0).SubItems(1).Text)
      End Sub

   End Class
End Namespace
