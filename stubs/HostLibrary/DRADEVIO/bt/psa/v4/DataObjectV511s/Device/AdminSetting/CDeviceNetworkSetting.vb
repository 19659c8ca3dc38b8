' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CDeviceNetworkSetting.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting

   <Serializable()>
   Public Class CDeviceNetworkSetting
      Inherits CDataObject

      Public Property AppleTalk As New Device.AdminSetting.Network.CAppleTalk()
      Public Property Bonjour As New Device.AdminSetting.Network.CBonjour()
      Public Property FtpClient As New Device.AdminSetting.Network.CFtpClient()
      Public Property Ftpd As New CFtpd()
      Public Property Http As New CHttp()
      Public Property IPFiltering As New Device.AdminSetting.Network.CIPFiltering()
      Public Property Ipp As New Device.AdminSetting.Network.CIpp()
      Public Property Ldap As New Device.AdminSetting.Network.CLdap()
      Public Property MailReceive As New Device.AdminSetting.Network.CMailReceive()
      Public Property MailReceiveSmtp As New Device.AdminSetting.Network.CMailReceiveSmtp()
      Public Property MailSend As New Device.AdminSetting.Network.CMailSend()
      Public Property NetWare As New Device.AdminSetting.Network.CNetWare()
      Public Property Ntp As New Device.AdminSetting.Network.CNtp()
      Public Property RawPort As New Device.AdminSetting.Network.CRawPort()
      Public Property Smime As New Device.AdminSetting.Network.CSmimeSetting()
      Public Property Snmp As New Device.AdminSetting.Network.CSnmp()
      Public Property TcpipGeneral As New Device.AdminSetting.Network.CTcpipGeneral()
      Public Property TcpSocket As New Device.AdminSetting.Network.CTcpSocket()
      Public Property WebDav As New Device.AdminSetting.Network.CWebDavSetting()
      Public Property WebDavSever As New Device.AdminSetting.Network.Parameter.CWebDavServerSetting()
      Public Property WebService As New CWebService()
      Public Property WindowsNetwork As New Device.AdminSetting.Network.CWindowsNetwork()

      ''' <summary>The Ftpd part of CDeviceNetworkSetting.</summary>
      <Serializable()>
      Public Class CFtpd
         Inherits CDataObject

         Public Property IsEnable As Boolean
      End Class

      ''' <summary>The Http part of CDeviceNetworkSetting.</summary>
      <Serializable()>
      Public Class CHttp
         Inherits CDataObject

         Public Property WebDavServerSetting As New Device.AdminSetting.Network.Parameter.CWebDavServerSetting()
      End Class

      ''' <summary>The WebService part of CDeviceNetworkSetting.</summary>
      <Serializable()>
      Public Class CWebService
         Inherits CDataObject

         Public Property PrintService As New Device.AdminSetting.Network.Parameter.CPrintService()
         Public Property ScanService As New Device.AdminSetting.Network.Parameter.CScanService()
         Public Property WebService As New Device.AdminSetting.Network.Parameter.CWebService()
      End Class
   End Class

End Namespace
