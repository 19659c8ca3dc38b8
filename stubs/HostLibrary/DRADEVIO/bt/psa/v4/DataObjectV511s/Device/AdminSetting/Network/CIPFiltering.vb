' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CIPFiltering.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network

   ''' <summary>Device.AdminSetting.Network.CIPFiltering</summary>
   <Serializable()>
   Public Class CIPFiltering

      Public Property Admission As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CAdmission = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CAdmission()
      Public Property Rejection As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CRejection = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CRejection()
   End Class

End Namespace
