Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant.Fixed
Imports DevNetwork = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network

Namespace Define
   ''' <summary>
   ''' Network settings (device information, detail) checked against the shipped definitions.
   ''' </summary>
   Public Class NetworkCheckTests

      ''' <summary>
      ''' Each test instance loads the shipped definitions and then the NTP and Bonjour items into
      ''' Validater's shared state.
      ''' </summary>
      Public Sub New()
         DefinitionFilesTests.InitDefinitions()
         Validater.InitDevicePermanentSetting_Ntp()
         Validater.InitDevicePermanentSetting_Bonjour()
      End Sub

      ''' <summary>
      ''' Executes on a whole setting fills ErrorLists, whereas Execute on one part sets
      ''' ErrorStatus; this reads the first entry of the list as an ErrorListItem.
      ''' </summary>
      Private Shared Function FirstError() As ErrorListItem
         Return DirectCast(Validater.ErrorLists(0), ErrorListItem)
      End Function

      ''' <summary>
      ''' "0" is below the minimum of 1 (MinValue); "65536" does not fit the port's type, so it
      ''' fails as Type rather than MaxValue; "12a" fails as Numeric.
      ''' </summary>
      <Theory>
      <InlineData("0", ERR_STATUS.MinValue)>
      <InlineData("65536", ERR_STATUS.Type)>
      <InlineData("12a", ERR_STATUS.Numeric)>
      Public Sub PortNumberOutsideItsLimitIsAnError(ByVal strPortNo As String, ByVal enmStatus As ERR_STATUS)
         Dim objNtp As New DevNetwork.CNtp
         objNtp.PortNo = strPortNo

         Assert.False(Validater.Executes(objNtp))
         ' Exactly one error is expected, so the NTP fields left at their defaults raise nothing
         ' and the port is the only fault.
         Assert.Equal(1, Validater.ErrorLists.Count)
         Assert.Equal(CATEGORY.NTP, FirstError().ErrorCatecory)
         Assert.Equal(NTP.PortNo, FirstError().ErrorItem_NTP)
         Assert.Equal(enmStatus, FirstError().ErrorStatus)
      End Sub

      <Fact>
      Public Sub GoodNtpSettingPasses()
         Dim objNtp As New DevNetwork.CNtp
         objNtp.IsEnable = True
         objNtp.PortNo = "123"
         objNtp.ServerAddress = "ntp.example.com"

         ' An enabled setting with a valid port and server name passes with an empty error list.
         Assert.True(Validater.Executes(objNtp))
         Assert.Equal(0, Validater.ErrorLists.Count)
      End Sub

      <Fact>
      Public Sub BonjourNameIsRequiredAndMustNotBeOnlySymbols()
         Dim objBonjour As New DevNetwork.CBonjour
         objBonjour.IsEnable = True
         objBonjour.BonjourName = ""
         ' An enabled Bonjour setting with an empty name fails as Necessary on BonjourName.
         Assert.False(Validater.Executes(objBonjour))
         Assert.Equal(ERR_STATUS.Necessary, FirstError().ErrorStatus)
         Assert.Equal(BONJOUR.BonjourName, FirstError().ErrorItem_BONJOUR)

         ' A name made only of symbols and spaces fails its pattern check; a name with letters
         ' passes.
         objBonjour.BonjourName = "#-- !"
         Assert.False(Validater.Executes(objBonjour))
         Assert.Equal(ERR_STATUS.FormatPattern, FirstError().ErrorStatus)

         objBonjour.BonjourName = "Office Printer"
         Assert.True(Validater.Executes(objBonjour))
      End Sub

      <Theory>
      <InlineData(":::1")>
      <InlineData("-1")>
      Public Sub AMalformedWebDavProxyAddressIsAnError(ByVal strAddress As String)
         ' The WebDAV definitions are loaded here because the constructor loads only NTP and
         ' Bonjour.
         Validater.InitDevicePermanentSetting_WebDav()
         Dim objWebDav As New DevNetwork.CWebDavSetting
         objWebDav.Proxy.ServerAddress = "192.168.0.1"
         ' Only the proxy address item is compared, not the overall result: a plain IPv4 address
         ' raises no error on it.
         Validater.Executes(objWebDav)
         Assert.DoesNotContain(WEBDAV.Proxy_ServerAddress, Validater.ErrorLists.Cast(Of ErrorListItem)().Select(Function(e) e.ErrorItem_WEBDAV))

         objWebDav.Proxy.ServerAddress = strAddress
         ' Both ":::1" and "-1" are rejected, and the error list names the proxy server address.
         Assert.False(Validater.Executes(objWebDav))
         Assert.Contains(WEBDAV.Proxy_ServerAddress, Validater.ErrorLists.Cast(Of ErrorListItem)().Select(Function(e) e.ErrorItem_WEBDAV))
      End Sub

      <Fact>
      Public Sub AnIpsecPeerAddressStartingWithThreeColonsIsAnError()
         Validater.InitDevicePermanentSetting_TcpipGeneral()
         ' A complete PFS entry with the link-local IPv6 address fe80::1 passes.
         Dim objPfs As New DevNetwork.Parameter.CPfsInfo With {.Index = "1", .Entry = "True", .Address = "fe80::1", .PreSharedKey = "key1", .CapsuleMode = "Tunnel"}
         Assert.True(Validater.Execute(objPfs))

         objPfs.Address = ":::1"
         ' Three leading colons fail as FormatPattern, reported through ErrorStatus because
         ' Execute checks a single part.
         Assert.False(Validater.Execute(objPfs))
         Assert.Equal(ERR_STATUS.FormatPattern, Validater.ErrorStatus)
      End Sub

      <Fact>
      Public Sub TooManyAutoConfigEntriesAreReportedOnTheAutoConfigList()
         Validater.InitDevicePermanentSetting_TcpipGeneral()
         ' A model that keeps at most two auto-config entries.
         Validater.DefDeviceInfoDetail_TcpipGeneral.Address.AutoConfigList.ArraySize.Max = "2"
         ' The change to ArraySize.Max edits the shared definitions, and the
         ' InitDevicePermanentSetting_TcpipGeneral call above reloads them on each run.
         Dim objTcpip As New DevNetwork.CTcpipGeneral
         ' Three auto-config entries against a maximum of 2.
         For intNo As Integer = 1 To 3
            objTcpip.Address.AutoConfigList.Add(New DevNetwork.Parameter.CAutoConfig With {.Index = intNo.ToString(), .Enable = "True"})
         Next

         Assert.False(Validater.Executes(objTcpip))
         ' The entries themselves are valid, so the single error is on the list size, reported as
         ' MaxValue under TCPIP_GENERAL.
         Assert.Equal(1, Validater.ErrorLists.Count)
         Assert.Equal(CATEGORY.TCPIP_GENERAL, FirstError().ErrorCatecory)
         Assert.Equal(TCPIP_GENERAL.Address_AutoConfigList_ArraySize, FirstError().ErrorItem_TCPIP_GENERAL)
         Assert.Equal(ERR_STATUS.MaxValue, FirstError().ErrorStatus)
      End Sub

   End Class
End Namespace
