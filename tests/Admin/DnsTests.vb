Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine

Namespace Admin
   ''' <summary>
   ''' The DNS panel: a DNS server address and a host name that break their definitions are listed
   ''' in CErrorControl's list against their items; good ones reach the settings.
   ''' </summary>
   Public Class DnsTests

      <Fact>
      Public Sub AServerAddressOrHostNameThatBreaksItsDefinitionIsListed()
         ' ctlDNSServerSetting2 is bound to DNSServerList(1), the second server, as the setting
         ' assertion below shows.
         Using objPanel As New AdminPanel(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminDnsType, AdminPanel.NewDevice())
            Dim txtServer As PsaInputText = objPanel.Part(Of PsaInputText)("txtData", objPanel.Part(Of Control)("ctlDNSServerSetting2"))
            Dim txtHost As PsaInputText = objPanel.Part(Of PsaInputText)("txtHostName")

            ' The fourth octet of 300 is above 255. The bad text still reaches the setting, and
            ' only the error list records it.
            txtServer.Text = "192.168.1.300"
            Assert.Equal("192.168.1.300", objPanel.Setting.NetworkSetting.TcpipGeneral.Dns.DNSServerList(1).IpAddress)
            Assert.NotNull(objPanel.ErrorOf(CConst.TypeAdminSetting.ctlDNSServerSetting2))
            txtServer.Text = "192.168.1.30"
            Assert.Null(objPanel.ErrorOf(CConst.TypeAdminSetting.ctlDNSServerSetting2))

            ' The host name with a leading hyphen is the one refused. While it stands, the panel
            ' state is NG.
            txtHost.Text = "-mfp"
            Assert.Equal("-mfp", objPanel.Setting.NetworkSetting.TcpipGeneral.Dns.HostName)
            Assert.NotNull(objPanel.ErrorOf(CConst.TypeAdminSetting.ctlDnsHostName))
            Assert.Equal(EEditFlag.NG, objPanel.State())
            ' Fixing the name clears its error, but the state stays Modify rather than Original,
            ' because the edits still differ from the device's values.
            txtHost.Text = "mfp-1"
            Assert.Null(objPanel.ErrorOf(CConst.TypeAdminSetting.ctlDnsHostName))
            Assert.Equal(EEditFlag.Modify, objPanel.State())
         End Using
      End Sub

   End Class
End Namespace
