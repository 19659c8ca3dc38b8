' Stand-in for the host program: the part of the host that starts a device plug-in. It loads the
' plug-in's assembly from its own folder, creates the class that inherits AbstractDevicePlugin,
' sets what the host sets, asks for the device window and shows it as an MDI child of a plain
' parent with a File menu, then drives it through pluginAction (SetTargetDevice, Init, Execute).
'
'   Launcher.exe [host-address | local-file] [market-area]
'
' The target is the printer at 127.0.0.1 (the printer stand-in) unless a host address or the name
' of a local device file (under the data folder) is given. The printer stand-in keeps its printers
' in the folder that PRINTER_STANDIN_FOLDER names. LAUNCHER_SUPER_RESTORE names a backup file to
' restore to the target as the window opens.
Imports System.IO
Imports System.Reflection
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psda.Core.DataContainer.BeanDefine
Imports DRADEVIO.bt.psda.pluginAction.PluginImpl
Imports DRADEVIO.bt.psa.v4.SdkLibV511s.ComSequence

Public Module Program

   Public Const PluginFileName As String = "DRADEVIObtpsav4PluginCtrPh10Plug.dll"

   <STAThread>
   Public Function Main(args As String()) As Integer
      Application.EnableVisualStyles()
      Dim target As String = If(args.Length > 0, args(0), "127.0.0.1")
      Dim marketArea As String = If(args.Length > 1, args(1), "Japan")

      Dim plugin As AbstractDevicePlugin = LoadPlugin(Path.Combine(Application.StartupPath, PluginFileName))
      If plugin Is Nothing Then
         Console.Error.WriteLine("The assembly " & PluginFileName & " holds no plug-in.")
         Return 1
      End If

      Dim dataFolder As String = Path.Combine(Application.StartupPath, "Data") & Path.DirectorySeparatorChar
      plugin.DataFolderPath = dataFolder
      plugin.LogFolderPath = Path.Combine(dataFolder, "Log")
      plugin.HelpFolderPath = Path.Combine(Application.StartupPath, "Help")
      plugin.CryptoKey = If(Environment.GetEnvironmentVariable("LAUNCHER_CRYPTO_KEY"), "launcher")
      plugin.MessageBoxTitle = "Launcher"
      plugin.Template = HostTemplate()
      Directory.CreateDirectory(plugin.LogFolderPath)

      Dim isFile As Boolean = File.Exists(Path.Combine(dataFolder, target)) OrElse File.Exists(target)
      plugin.TargetDeviceManagementInfo = NewManagementInfo(target, isFile, marketArea)
      ' A backup file named in LAUNCHER_SUPER_RESTORE is restored to the target as its window opens
      ' (Super Restore); the host asks for it this way.
      Dim backup As String = Environment.GetEnvironmentVariable("LAUNCHER_SUPER_RESTORE")
      If Not String.IsNullOrEmpty(backup) Then
         plugin.TargetDeviceManagementInfo.SuperRestoreInfo.Enable = True
         plugin.TargetDeviceManagementInfo.SuperRestoreInfo.FileName = backup
      End If
      ' The stand-in printers come with factory settings: those of a new device file that the
      ' plug-in makes (SaveLocalFile), written once into the printers' folder.
      Dim factory As String = Path.Combine(CStandInPrinter.Folder, CStandInPrinter.FACTORY_FILE)
      If Not File.Exists(factory) Then
         Directory.CreateDirectory(CStandInPrinter.Folder)
         plugin.SaveLocalFile("", "", factory, plugin.CryptoKey)
      End If
      AddHandler Application.ThreadException, Sub(s, e) MessageBox.Show(e.Exception.ToString(), plugin.MessageBoxTitle)
      AddHandler plugin.PluginClosed, Sub(s, mac, host) Console.WriteLine("ClosePlugin: " & host)
      AddHandler plugin.DeviceManagementChanged, Sub(s, info) Console.WriteLine("NotifyChangeDeviceManagement: " & info.HostAddress)

      Dim parent As New Form With {.Text = "Launcher", .IsMdiContainer = True, .Width = 1100, .Height = 800}
      Dim menu As New MenuStrip()
      Dim fileMenu As New ToolStripMenuItem("File")
      ' New device files and a change of a file's key, as the host's File menu asks the plug-in for them
      ' (SaveLocalFile); the files live in the data folder, where the launcher opens them.
      fileMenu.DropDownItems.Add("New local file...", Nothing,
         Sub(s, e) ReportSave(plugin, "", "", InputBox("File name (data folder):", "New local file"), plugin.CryptoKey))
      fileMenu.DropDownItems.Add("Save local file with another key...", Nothing,
         Sub(s, e) ReportSave(plugin, InputBox("File to load (data folder):"), InputBox("Its crypto key:"),
                              InputBox("File to save (data folder):"), InputBox("New crypto key:")))
      fileMenu.DropDownItems.Add("&Exit", Nothing, Sub(s, e) parent.Close())
      menu.Items.Add(fileMenu)
      parent.MainMenuStrip = menu
      parent.Controls.Add(menu)

      Dim form As Form = plugin.GetDeviceInfoForm()
      If form Is Nothing Then
         Console.Error.WriteLine("The plug-in gave no device window.")
         Return 2
      End If
      Dim action As pluginAction = CType(form, pluginAction)
      AddHandler parent.Shown, Sub()
                                  form.MdiParent = parent
                                  form.WindowState = FormWindowState.Maximized
                                  form.Show()
                                  Dim device As New Bean()
                                  device.SetValue("Key", target)
                                  device.SetValue("RegistrationName", target)
                                  action.SetTargetDevice(device)
                                  Dim context As New Bean()
                                  context.SetValue("pluginid", "CtrPh10Plugin")
                                  context.SetValue("extensionid", "DeviceSetting")
                                  context.SetValue("actionid", "Open")
                                  action.Init(context, New Bean())
                                  AddHandler action.OnExit, Sub(s, e) parent.Close()
                                  action.Execute(parent)
                               End Sub
      AddHandler parent.FormClosing, Sub(s, e) e.Cancel = Not action.ConfirmQuit()
      Application.Run(parent)
      Return 0
   End Function

   ''' <summary>Calls SaveLocalFile on files of the data folder and says whether the plug-in saved or refused.</summary>
   Private Sub ReportSave(plugin As AbstractDevicePlugin, loadName As String, loadKey As String, saveName As String, saveKey As String)
      If saveName = "" Then Return
      Dim loadFile As String = If(loadName = "", "", plugin.DataFolderPath & loadName)
      Dim saved As Boolean = plugin.SaveLocalFile(loadFile, loadKey, plugin.DataFolderPath & saveName, saveKey)
      MessageBox.Show(If(saved, "Saved: " & saveName, "Refused: " & saveName), plugin.MessageBoxTitle)
   End Sub

   ''' <summary>Loads the plug-in as a host does: by file, the first public class that inherits AbstractDevicePlugin.</summary>
   Public Function LoadPlugin(fileName As String) As AbstractDevicePlugin
      If Not File.Exists(fileName) Then Return Nothing
      For Each t As Type In Assembly.LoadFrom(fileName).GetExportedTypes()
         If GetType(AbstractDevicePlugin).IsAssignableFrom(t) AndAlso Not t.IsAbstract Then
            Return CType(Activator.CreateInstance(t), AbstractDevicePlugin)
         End If
      Next
      Return Nothing
   End Function

   ''' <summary>
   ''' What the host's templates hold: a department and a user template (the defaults), and a system
   ''' authentication-setting template for each mode the change-authentication-mode wizard offers, the
   ''' two with user authentication first (the wizard makes those authenticate on a server when the
   ''' printer does).
   ''' </summary>
   Private Function HostTemplate() As Template.CTemplate
      Dim templates As New Template.CTemplate()
      templates.TrackTemplateList.Add(New Template.CTrackSettingTemplate With {.TemplateName = "Department", .IsDefault = True})
      templates.UserTemplateList.Add(New Template.CUserSettingTemplate With {.TemplateName = "User", .IsDefault = True})
      For Each mode As String() In {({"Device", "None"}), ({"Device", "OnWithUserAuthentication"}),
                                    ({"None", "AccountPassword"}), ({"None", "Password"}), ({"None", "None"})}
         Dim authTemplate As New Template.CAuthSettingTemplate With {.IsSystemTemplate = True}
         authTemplate.Template.AuthMode.AuthType = mode(0)
         authTemplate.Template.TrackMode.TrackType = mode(1)
         templates.AuthSettingTemplateList.Add(authTemplate)
      Next
      Return templates
   End Function

   ''' <summary>The target printer as the host's device list describes it.</summary>
   Public Function NewManagementInfo(target As String, isFile As Boolean, marketArea As String) As CDeviceManagementInfo
      Dim info As New CDeviceManagementInfo()
      With info
         .IsLocalFileManagement = isFile
         If isFile Then .LocalFileName = Path.GetFileName(target) Else .HostAddress = target
         .RegisterName = target
         .MarketArea = marketArea
         For Each f In [Enum].GetValues(GetType(CEnumDefine.EFunction)).Cast(Of CEnumDefine.EFunction)().Distinct()
            .LoadConfigList.Add(New CLoadConfig With {.FunctionKind = f, .CanOperate = True, .DoLoad = True, .DoWrite = True,
                                                      .LoadOption = CEnumDefine.ELoadOption.LoadDevice})
         Next
      End With
      Return info
   End Function

End Module
