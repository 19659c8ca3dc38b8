Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin
Imports DRADEVIO.bt.psa.v4.SdkLibV511s.ComSequence
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement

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

   End Class
End Namespace
