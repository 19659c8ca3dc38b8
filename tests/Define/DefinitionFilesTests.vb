Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant.Fixed
Imports DevNetwork = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network

Namespace Define
   ''' <summary>
   ''' Validater.Init points at the definition files shipped in the data folder; each Init* reads
   ''' the group's WSDL (element and type) and its market-area file (limits) into CDefineItem.
   ''' </summary>
   Public Class DefinitionFilesTests

      ''' <summary>The data folder copied beside the plug-in (ends with a separator, as the host gives it).</summary>
      Friend Shared Function DataFolder() As String
         Dim strFolder = Path.Combine(Path.GetDirectoryName(GetType(Validater).Assembly.Location), "Data")
         Return strFolder & Path.DirectorySeparatorChar
      End Function

      Friend Shared Sub InitDefinitions()
         Validater.Init(DataFolder(), "Japan", True, "")
      End Sub

      <Fact>
      Public Sub LimitFromTheMarketAreaFileAndTypeFromTheWsdlReachTheDefineItem()
         InitDefinitions()
         Validater.InitDevicePermanentSetting_Snmp()

         Dim objPort = Validater.DefDeviceInfoDetail_Snmp.UdpPortNo
         Assert.True(objPort.ItemCheck)
         Assert.Equal("unsignedShort", objPort.TypeName)
         Assert.Equal("1", objPort.Min)
         Assert.Equal("65535", objPort.Max)
         Assert.Equal("15", Validater.DefDeviceInfoDetail_Snmp.CommunityList.Community.CommunityName.MaxLength)
      End Sub

      <Fact>
      Public Sub WithoutDefinitionsNothingIsChecked()
         Validater.Init(Path.Combine(Path.GetTempPath(), "NoSuchDataFolder") & Path.DirectorySeparatorChar, "Japan", True, "")
         Validater.InitDevicePermanentSetting_Ntp()

         Dim objNtp As New DevNetwork.CNtp
         objNtp.PortNo = "abc"
         Assert.True(Validater.Executes(objNtp))
      End Sub

      <Fact>
      Public Sub GroupsWithANamedSchemaTypeReadTheirDefinitionFiles()
         InitDefinitions()
         Validater.InitAddress_GroupAbbr()
         Validater.InitDevicePermanentSetting_WorkingDayInf()

         ' Groups whose schema root is a named type (TypeAppReqSet...), keys starting with it.
         Assert.True(Validater.DefAddress_GroupAbbr.Name.Necessary)
         Assert.Equal("string", Validater.DefAddress_GroupAbbr.Name.TypeName)
         Assert.Equal("31", Validater.DefDevicePermanentSetting_WorkingDay.WorkingDaySettingList.ArraySize.Max)
      End Sub

   End Class
End Namespace
