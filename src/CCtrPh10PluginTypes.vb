''' <summary>
''' Declares the node kinds used for the function tree, nested in a class so callers refer to them
''' as CCtrPh10PluginTypes.FunctionTreeNodeType.
''' </summary>
Public Class CCtrPh10PluginTypes
   ''' <summary>
   ''' ツリー上のノード種別タイプ
   ''' </summary>
   ''' <remarks></remarks>
   Public Enum FunctionTreeNodeType
      ''' <summary>
      ''' No member has an explicit value, so each takes its position from 0; inserting a member in
      ''' the middle renumbers every later one, which matters wherever values are stored or compared
      ''' as numbers.
      ''' </summary>
      PanelTypeNone
      DeviceInfoRootType
      DeviceSystemType
      DeviceCounterType
      AuthRootType
      AuthAccountType
      AuthUserType
      AddressRootType
      AddressSpeedDialType
      AddressGroupType
      AddressProgramType
      AddressTitleType
      '2015.11.04 ﾃｷｽﾄ認証の導入 add start
      AddressTextType
      '2015.11.04 ﾃｷｽﾄ認証の導入 add end
      '2016.02.23 プレフィックスサフィックスの導入 add start
      AddressPrefixSuffixType
      '2016.02.23 プレフィックスサフィックスの導入 add end
      BoxRootType
      ''' <summary>
      ''' Counting from PanelTypeNone at 0, AdminRootType has the value 15.
      ''' </summary>
      AdminRootType
      AdminOnLineSupportType
      AdminScanType
      AdminFaxRootType
      AdminFaxMultiLineType
      AdminSecurityRootType
      AdminPowerManageRootType
      AdminSleepSettingType
      AdminWeeklySettingType
      AdminOperatingDaySettingType
      AdminNetworkRootType
      AdminDnsType
      AdminRawType
      AdminIpFilterRootType
      AdminIpFilterAdmissionType
      AdminIpFilterRejectionType
      AdminNetWareType
      AdminIppType
      AdminFtpType
      AdminSnmpType
      AdminSmbType
      AdminAppleTalkType
      AdminBonjourType
      AdminLdapType
      AdminLdapServer1Type
      AdminLdapServer2Type
      AdminLdapServer3Type
      AdminLdapServer4Type
      AdminLdapServer5Type
      AdminEMailSmtpType
      AdminEMailPopType
      AdminTcpSocketType
      AdminTimeCompensationType
      ''' <summary>
      ''' The enum has no Flags attribute, so AdminAll is an ordinary single value, not a
      ''' combination of the Admin members.
      ''' </summary>
      AdminAll
      AuthModeServerType
      AdminNetworkFaxSettingType
      AdminSmimeSettingType
      AdminEmailSmtpSettingType
      AdminReferenceGroupSettingType
      AdminIpV6AddressSettingType
      AdminIpSecSettingType
      AdminWebDavServerSettingType
      AdminWebDavSettingType
      AdminWebServiceSettingType
      AdminPrintServiceSettingType
      AdminScanServiceSettingType
      AdminBoxSettingType
      DeviceInOutputType
      AuthDeviceInfoType
      AddressPageName
      ''' <summary>
      ''' New kinds added at the end keep all existing values unchanged.
      ''' </summary>
      AuthProhibitionSetting

   End Enum
End Class
