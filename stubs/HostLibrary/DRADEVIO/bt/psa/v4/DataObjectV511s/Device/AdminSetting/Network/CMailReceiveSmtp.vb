' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CMailReceiveSmtp.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network

   ''' <summary>Device.AdminSetting.Network.CMailReceiveSmtp</summary>
   <Serializable()>
   Public Class CMailReceiveSmtp

      Public Function Copy() As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CMailReceiveSmtp
         Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.DeepCopy(Me)
      End Function

      Public Property DomainFilter As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpDomainFilter = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpDomainFilter()
      Public Property DsnResult As String = ""
      Public Property Enable As String = ""
      Public Property IsDsnResult() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(DsnResult)
         End Get
         Set(ByVal value As Boolean)
            DsnResult = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsEnable() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(Enable)
         End Get
         Set(ByVal value As Boolean)
            Enable = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property MailReceiveSmtpAuthentication As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpAuthentication = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpAuthentication()
      Public Property MaxConnectCount As String = ""
      Public Property PortNo As String = ""
      Public Property SslPortNo As String = ""
      Public Property SslType As String = ""
      Public Property TimeOut As String = ""
   End Class

End Namespace
