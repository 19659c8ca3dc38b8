' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CDnsSearchDomain.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   <Serializable()>
   Public Class CDnsSearchDomain
      Inherits CDataObject

      Public Property DomainName As String = ""
   End Class

End Namespace
