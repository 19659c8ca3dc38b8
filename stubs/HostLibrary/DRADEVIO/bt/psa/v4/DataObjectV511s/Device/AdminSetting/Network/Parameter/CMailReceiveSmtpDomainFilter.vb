' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CMailReceiveSmtpDomainFilter.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   <Serializable()>
   Public Class CMailReceiveSmtpDomainFilter
      Inherits CDataObject

      Public Property AdmissionDomain As New Device.AdminSetting.Network.Parameter.CMailReceiveSmtpDomain()
      Public Property RejectionDomain As New Device.AdminSetting.Network.Parameter.CMailReceiveSmtpDomain()
   End Class

End Namespace
