' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CTcpipGeneral.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network

   ''' <summary>Device.AdminSetting.Network.CTcpipGeneral</summary>
   <Serializable()>
   Public Class CTcpipGeneral

      Public Property Address As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CTcpipGeneral.CAddress = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CTcpipGeneral.CAddress()
      Public Function Copy() As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CTcpipGeneral
         Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.DeepCopy(Me)
      End Function

      Public Property Dns As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CDns = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CDns()
      Public Property Enable As String = ""
      Public Property Ipsec As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CIpsec = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CIpsec()
      Public Property Ipv6Address As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CIpv6Address = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CIpv6Address()
      Public Property Ipv6Enable As String = ""
      Public Property IsIpv6Enable() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(Ipv6Enable)
         End Get
         Set(ByVal value As Boolean)
            Ipv6Enable = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property


      ''' <summary>‹CTcpipGeneral.Address›</summary>
      <Serializable()>
      Public Class CAddress

         Public Property AutoConfigList As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CTcpipGeneral.CAddress.CAutoConfigList = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CTcpipGeneral.CAddress.CAutoConfigList()
         Public Property Gateway As String = ""
         Public Property IpAddress As String = ""
         Public Property IpDefinitionMethod As String = ""
         Public Property Subnetmask As String = ""

         ''' <summary>‹CTcpipGeneral.Address.AutoConfigList›</summary>
         <Serializable()>
         Public Class CAutoConfigList
            Inherits Global.System.Collections.Generic.List(Of Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CAutoConfig)

         End Class
      End Class
   End Class

End Namespace
