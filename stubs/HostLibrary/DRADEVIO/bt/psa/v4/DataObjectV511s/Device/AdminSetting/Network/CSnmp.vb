' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CSnmp.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network

   <Serializable()>
   Public Class CSnmp
      Inherits CDataObject

      Public Property CommunityList As New Device.AdminSetting.Network.Parameter.CCommunityList()
      Public Property ContextName As String = ""
      Public Property Enable As String = Boolean.FalseString
      Public Property EnableDiscoveryUser As String = Boolean.FalseString
      Public Property EnableSnmpV1 As String = Boolean.FalseString
      Public Property EnableSnmpV1V2 As String = Boolean.FalseString
      Public Property EnableSnmpV3 As String = Boolean.FalseString
      Public Property ReadUserSecurityLevel As String = "None"
      Public Property Snmpv3AuthType As String = ""
      Public Property Snmpv3Encryption As String = ""
      Public Property UdpPortNo As String = ""
      Public Property UserList As New Device.AdminSetting.Network.CUserList()
      Public Property WriteCommunityPermission As String = Boolean.FalseString
      Public Property WriteUserSecurityLevel As String = "AuthPassword"

      Public Property IsEnable() As Boolean
         Get
            Return CDataModelCopy.IsOn(Enable)
         End Get
         Set(ByVal value As Boolean)
            Enable = CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsEnableDiscoveryUser() As Boolean
         Get
            Return CDataModelCopy.IsOn(EnableDiscoveryUser)
         End Get
         Set(ByVal value As Boolean)
            EnableDiscoveryUser = CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsEnableSnmpV1() As Boolean
         Get
            Return CDataModelCopy.IsOn(EnableSnmpV1)
         End Get
         Set(ByVal value As Boolean)
            EnableSnmpV1 = CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsEnableSnmpV1V2() As Boolean
         Get
            Return CDataModelCopy.IsOn(EnableSnmpV1V2)
         End Get
         Set(ByVal value As Boolean)
            EnableSnmpV1V2 = CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsEnableSnmpV3() As Boolean
         Get
            Return CDataModelCopy.IsOn(EnableSnmpV3)
         End Get
         Set(ByVal value As Boolean)
            EnableSnmpV3 = CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsWriteCommunityPermission() As Boolean
         Get
            Return CDataModelCopy.IsOn(WriteCommunityPermission)
         End Get
         Set(ByVal value As Boolean)
            WriteCommunityPermission = CDataModelCopy.OnText(value)
         End Set
      End Property
   End Class

End Namespace
