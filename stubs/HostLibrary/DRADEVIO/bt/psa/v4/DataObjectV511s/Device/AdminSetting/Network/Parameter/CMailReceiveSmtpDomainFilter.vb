' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CMailReceiveSmtpDomainFilter.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   ''' <summary>Device.AdminSetting.Network.Parameter.CMailReceiveSmtpDomainFilter</summary>
   <Serializable()>
   Public Class CMailReceiveSmtpDomainFilter

      Public Property AdmissionDomain As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpDomain = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpDomain()
      Public Property RejectionDomain As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpDomain = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpDomain()
   End Class

End Namespace
