Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin
Imports DRADEVIO.bt.psa.v4.SdkLibV511s.ComSequence
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement

Namespace Main
   ''' <summary>
   ''' What the host asks of CCtrPh10Plugin without its window: the administrator check on the
   ''' printer, the device models it handles, and the last access dates it reports.
   ''' </summary>
   Public Class PluginCallsTests
      Inherits PrinterTestBase

      <Fact>
      Public Sub TheAdministratorCheckTakesOnlyThePrintersPassword()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         Dim objPrinter As CStandInPrinter = NewPrinter(objPlugin)
         objPrinter.AdminPassword = "secret"
         objPrinter.Save()

         Assert.False(objPlugin.ConfirmAdmin("admin", Nothing))
         Assert.True(objPlugin.ConfirmAdmin("secret", Nothing))
         Assert.Equal("secret", objPlugin.TargetDeviceManagementInfo.AdminInfo.Password)
      End Sub

      ''' <summary>The plug-in list's file, where GetTargetKeyCollection looks for it: under the program's start folder.</summary>
      Private Shared Function WithPluginList(ByVal strXml As String, ByVal fnRead As Func(Of CDeviceKeyCollection)) As CDeviceKeyCollection
         Dim strFirst As String = Path.Combine(Application.StartupPath, "plugins")
         Dim blnMade As Boolean = Not Directory.Exists(strFirst)
         Dim strFolder As String = Path.Combine(strFirst, "PSDA", "runtime", "plugins")
         Directory.CreateDirectory(strFolder)
         Dim strFile As String = Path.Combine(strFolder, "CtrPh10Plugin.xml")
         File.WriteAllText(strFile, strXml)
         Try
            Return fnRead()
         Finally
            File.Delete(strFile)
            If blnMade Then Directory.Delete(strFirst, True)
         End Try
      End Function

      <Fact>
      Public Sub TheDeviceModelsComeFromThePluginListOrElseTheTwoBuiltInOnes()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         Dim strXml As String =
            "<Plugin><SysObjectIds>" &
            "<SysObjectId Id=""1.3.6.1.4.1.1.1""><FirmwareVersion>5.0</FirmwareVersion><DeviceDisplayName>Model A</DeviceDisplayName></SysObjectId>" &
            "<SysObjectId Id=""1.3.6.1.4.1.1.2""><FirmwareVersion>5.1</FirmwareVersion><DeviceDisplayName>Model B</DeviceDisplayName></SysObjectId>" &
            "</SysObjectIds></Plugin>"

         Dim objKeys As CDeviceKeyCollection = WithPluginList(strXml, AddressOf objPlugin.GetTargetKeyCollection)
         Assert.Equal({"1.3.6.1.4.1.1.1", "1.3.6.1.4.1.1.2"}, objKeys.Cast(Of CDeviceKey)().Select(Function(k) k.SysObjectId))

         ' A broken list (here: the second model without its firmware version) gives the built-in models.
         objKeys = WithPluginList(strXml.Replace("<FirmwareVersion>5.1</FirmwareVersion>", ""), AddressOf objPlugin.GetTargetKeyCollection)
         Assert.Equal({"1.3.6.1.4.1.18334.1.1.1.2.1.58.2.1", "1.3.6.1.4.1.18334.1.2.1.2.1.58.1.1"}, objKeys.Cast(Of CDeviceKey)().Select(Function(k) k.SysObjectId))
      End Sub

      <Fact>
      Public Sub TheLastAccessIsStampedOnTheLoadedFunctionsAndTheHostHearsOfDeviceOrAdministratorAccess()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         Dim objInfo As CDeviceManagementInfo = objPlugin.TargetDeviceManagementInfo
         objInfo.LoadConfigList.ItemByFunction(CEnumDefine.EFunction.Auth).DoLoad = False

         objPlugin.NotifyLastAccessDate(objInfo)
         With objInfo.LoadConfigList
            Dim dtmStamp As Date = .ItemByFunction(CEnumDefine.EFunction.Device).LastAccessDate
            Assert.NotEqual(Date.MinValue, dtmStamp)
            Assert.Equal(dtmStamp, .ItemByFunction(CEnumDefine.EFunction.Admin).LastAccessDate)
            Assert.Equal(dtmStamp, .ItemByFunction(CEnumDefine.EFunction.Address).LastAccessDate)
            Assert.Equal(Date.MinValue, .ItemByFunction(CEnumDefine.EFunction.Auth).LastAccessDate)
            ' The host gets a copy with the same dates.
            Assert.Equal(objInfo, myNotified.Single())
            Assert.NotSame(objInfo, myNotified.Single())
         End With

         ' A local file is no device access: with only the address book and authentication loaded,
         ' they are stamped and the host hears nothing.
         myNotified.Clear()
         objInfo = New CDeviceManagementInfo With {.IsLocalFileManagement = True}
         For Each eFunc As CEnumDefine.EFunction In {CEnumDefine.EFunction.Device, CEnumDefine.EFunction.Address, CEnumDefine.EFunction.Admin, CEnumDefine.EFunction.Auth}
            objInfo.LoadConfigList.Add(New CLoadConfig With {.FunctionKind = eFunc, .DoLoad = eFunc <> CEnumDefine.EFunction.Admin})
         Next
         objPlugin.NotifyLastAccessDate(objInfo)
         With objInfo.LoadConfigList
            Assert.Equal(Date.MinValue, .ItemByFunction(CEnumDefine.EFunction.Device).LastAccessDate)
            Assert.NotEqual(Date.MinValue, .ItemByFunction(CEnumDefine.EFunction.Address).LastAccessDate)
            Assert.NotEqual(Date.MinValue, .ItemByFunction(CEnumDefine.EFunction.Auth).LastAccessDate)
         End With
         Assert.Empty(myNotified)

         objInfo.LoadConfigList.ItemByFunction(CEnumDefine.EFunction.Admin).DoLoad = True
         objPlugin.NotifyLastAccessDate(objInfo)
         Assert.NotEqual(Date.MinValue, objInfo.LoadConfigList.ItemByFunction(CEnumDefine.EFunction.Admin).LastAccessDate)
         Assert.Single(myNotified)
      End Sub

   End Class
End Namespace
