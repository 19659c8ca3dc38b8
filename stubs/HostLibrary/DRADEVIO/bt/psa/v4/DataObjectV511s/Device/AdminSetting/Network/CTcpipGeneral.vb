' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CTcpipGeneral.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network

   <Serializable()>
   Public Class CTcpipGeneral
      Inherits CDataObject

      Public Property Address As New CAddress()
      Public Property Dns As New Device.AdminSetting.Network.Parameter.CDns()
      Public Property Enable As String = ""
      Public Property Ipsec As New Device.AdminSetting.Network.Parameter.CIpsec()
      Public Property Ipv6Address As New Device.AdminSetting.Network.Parameter.CIpv6Address()
      Public Property Ipv6Enable As String = Boolean.FalseString

      ''' <summary>A deep copy: it shares no object with this one.</summary>
      Public Function Copy() As CTcpipGeneral
         Return CDataModelCopy.DeepCopy(Me)
      End Function

      Public Property IsIpv6Enable() As Boolean
         Get
            Return CDataModelCopy.IsOn(Ipv6Enable)
         End Get
         Set(ByVal value As Boolean)
            Ipv6Enable = CDataModelCopy.OnText(value)
         End Set
      End Property

      ''' <summary>The Address part of CTcpipGeneral.</summary>
      <Serializable()>
      Public Class CAddress
         Inherits CDataObject

         Public Property AutoConfigList As New CAutoConfigList()
         Public Property Gateway As String = ""
         Public Property IpAddress As String = ""
         Public Property IpDefinitionMethod As String = ""
         Public Property Subnetmask As String = ""

         ''' <summary>The AutoConfigList part of Address.</summary>
         <Serializable()>
         Public Class CAutoConfigList
            Inherits CDataList(Of Device.AdminSetting.Network.Parameter.CAutoConfig)
         End Class
      End Class
   End Class

End Namespace
