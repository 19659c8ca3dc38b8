' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CIPFiltering.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network

   <Serializable()>
   Public Class CIPFiltering
      Inherits CDataObject

      Public Property Admission As New Device.AdminSetting.Network.Parameter.CAdmission()
      Public Property Rejection As New Device.AdminSetting.Network.Parameter.CRejection()
   End Class

End Namespace
