Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Main
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.SdkLibV511s.ComSequence
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine
Imports DevData = DRADEVIO.bt.psa.v4.DataObjectV511s
Imports Network = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

Namespace Admin
   ''' <summary>
   ''' An LDAP server panel (the second of five): its port reaches that server's setting, and a port
   ''' outside 1 to 65535 is listed in CErrorControl's list against that server's port item. On a
   ''' new printer, the first server's edits are written and the panel is shown again.
   ''' </summary>
   Public Class LdapServerTests
      Inherits Global.Tests.Main.PrinterTestBase

      <Fact>
      Public Sub ThePortOfTheSecondServerReachesItAndABadOneIsListedOnItsPanel()
         ' Five servers, indexes "1" to "5", each with one authentication user. Server 2's panel
         ' then has a neighbour at list index 0 whose port must stay untouched.
         Dim objDevice As DevData.CDevice = AdminPanel.NewDevice()
         For i As Integer = 1 To 5
            Dim objServer As New Network.CLdapServer With {.Index = i.ToString, .PortNo = "389", .SslPortNo = "636"}
            objServer.AuthenticationUserList.Add(New Network.CAuthenticationUser)
            objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.Ldap.ServerList.Add(objServer)
         Next
         Using objPanel As New AdminPanel(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer2Type, objDevice)
            Dim txtPort As PsaInputText = objPanel.Part(Of PsaInputText)("txtData", objPanel.Part(Of Control)("ctlLdapPortNo"))
            ' 3389 lands in ServerList(1) only, while server 1 keeps 389. This shows the panel is
            ' bound to the second server.
            txtPort.Text = "3389"
            Dim objServers = objPanel.Setting.NetworkSetting.Ldap.ServerList
            Assert.Equal({"389", "3389"}, {objServers(0).PortNo, objServers(1).PortNo})
            Assert.Equal(EEditFlag.Modify, objPanel.State())

            ' 0 is below the range of 1 to 65535. The error's ItemIndex of 1 is the second
            ' server's position in the list, and the row's fourth column (SubItems(3)) carries a
            ' message, so the state becomes NG.
            txtPort.Text = "0"
            Assert.Equal(1, objPanel.ErrorOf(CConst.TypeAdminSetting.ctlLdapPortNo).ItemIndex)
            Assert.NotEqual("", objPanel.Row(CConst.TypeAdminSetting.ctlLdapPortNo).SubItems(3).Text)
            Assert.Equal(EEditFlag.NG, objPanel.State())
         End Using
      End Sub

      <Fact>
      Public Sub ANewPrintersServerIsWrittenAndShownAgain()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         NewPrinter(objPlugin)
         Dim objView As FDeviceView = OpenWindow(objPlugin)
         Dim ctlName As Control = ShowPanel(Of Control)(objView, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer1Type, "ctlLdapServerName")
         ' The server name and the search base of server 1 are typed into their panel's inputs
         ' before the write.
         ctlName.Controls.Find("txtData", True).OfType(Of PsaInputText)().Single().Text = "directory"
         objView.Controls.Find("ctlLdapSearchBase", True).Single().Controls.Find("txtData", True).OfType(Of PsaInputText)().Single().Text = "dc=example,dc=com"
         WriteToPrinter(objView)
         ' ServerList(0) is the first server. Its authentication method is written as Anonymous
         ' although the test never set it.
         With CStandInPrinter.Open(objPlugin.TargetDeviceManagementInfo).Device.DeviceData.DeviceAdminSetting.NetworkSetting.Ldap.ServerList(0)
            Assert.Equal({"directory", "dc=example,dc=com", "Anonymous"}, {.ServerName, .SearchBase, .AuthenticationMethod})
         End With

         ' The panel as the window builds it again after the write.
         ctlName = ShowPanel(Of Control)(objView, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer1Type, "ctlLdapServerName")
         Assert.Equal("directory", ctlName.Controls.Find("txtData", True).OfType(Of PsaInputText)().Single().Text)
         Assert.Equal("Anonymous", CType(objView.Controls.Find("cmbAuthenticationType", True).Single(), ComboBox).SelectedValue)
      End Sub

   End Class
End Namespace
