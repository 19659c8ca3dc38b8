' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CDeviceNetworkSetting.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting

   ''' <summary>Device.AdminSetting.CDeviceNetworkSetting</summary>
   <Serializable()>
   Public Class CDeviceNetworkSetting

      Public Property AppleTalk As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CAppleTalk = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CAppleTalk()
      Public Property Bonjour As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CBonjour = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CBonjour()
      Public Property FtpClient As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CFtpClient = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CFtpClient()
      Public Property Ftpd As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.CDeviceNetworkSetting.CFtpd = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.CDeviceNetworkSetting.CFtpd()
      Public Property Http As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.CDeviceNetworkSetting.CHttp = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.CDeviceNetworkSetting.CHttp()
      Public Property IPFiltering As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CIPFiltering = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CIPFiltering()
      Public Property Ipp As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CIpp = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CIpp()
      Public Property Ldap As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CLdap = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CLdap()
      Public Property MailReceive As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CMailReceive = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CMailReceive()
      Public Property MailReceiveSmtp As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CMailReceiveSmtp = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CMailReceiveSmtp()
      Public Property MailSend As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CMailSend = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CMailSend()
      Public Property NetWare As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CNetWare = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CNetWare()
      Public Property Ntp As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CNtp = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CNtp()
      Public Property RawPort As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CRawPort = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CRawPort()
      Public Property Smime As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CSmimeSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CSmimeSetting()
      Public Property Snmp As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CSnmp = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CSnmp()
      Public Property TcpipGeneral As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CTcpipGeneral = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CTcpipGeneral()
      Public Property TcpSocket As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CTcpSocket = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CTcpSocket()
      Public Property WebDav As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CWebDavSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CWebDavSetting()
      Public Property WebDavSever As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CWebDavServerSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CWebDavServerSetting()
      Public Property WebService As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.CDeviceNetworkSetting.CWebService = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.CDeviceNetworkSetting.CWebService()
      Public Property WindowsNetwork As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CWindowsNetwork = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CWindowsNetwork()

      ''' <summary>‹CDeviceNetworkSetting.Ftpd›</summary>
      <Serializable()>
      Public Class CFtpd

         Public Property IsEnable As Boolean
      End Class

      ''' <summary>‹CDeviceNetworkSetting.Http›</summary>
      <Serializable()>
      Public Class CHttp

         Public Property WebDavServerSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CWebDavServerSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CWebDavServerSetting()
      End Class

      ''' <summary>‹CDeviceNetworkSetting.WebService›</summary>
      <Serializable()>
      Public Class CWebService

         Public Property PrintService As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CPrintService = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CPrintService()
         Public Property ScanService As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CScanService = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CScanService()
         Public Property WebService As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CWebService = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CWebService()
      End Class
   End Class

End Namespace
