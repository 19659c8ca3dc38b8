' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CNetWare.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network

   ''' <summary>Device.AdminSetting.Network.CNetWare</summary>
   <Serializable()>
   Public Class CNetWare

      Public Property Enable As String = ""
      Public Property EnableAuthenticationSystem As String = ""
      Public Property IsEnableAuthenticationSystem() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(EnableAuthenticationSystem)
         End Get
         Set(ByVal value As Boolean)
            EnableAuthenticationSystem = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property
      Public Property EnableIpx As String = ""
      Public Property IsEnableIpx() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(EnableIpx)
         End Get
         Set(ByVal value As Boolean)
            EnableIpx = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property
      Public Property FrameType As String = ""
      Public Property IsEnable() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(Enable)
         End Get
         Set(ByVal value As Boolean)
            Enable = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property NPrinterList As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CNetWare.CNPrinterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CNetWare.CNPrinterList()
      Public Property PrintMode As String = ""
      Public Property PServerList As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CNetWare.CPServerList = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CNetWare.CPServerList()

      ''' <summary>‹CNetWare.NPrinterList›</summary>
      <Serializable()>
      Public Class CNPrinterList
         Inherits Global.System.Collections.Generic.List(Of Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CNPrinter)

      End Class

      ''' <summary>‹CNetWare.PServerList›</summary>
      <Serializable()>
      Public Class CPServerList
         Inherits Global.System.Collections.Generic.List(Of Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CPServer)

      End Class
   End Class

End Namespace
