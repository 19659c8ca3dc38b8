' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CSystemConnection.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo

   ''' <summary>Device.AdminSetting.DetailInfo.CSystemConnection</summary>
   <Serializable()>
   Public Class CSystemConnection

      Public Property IsPrefixSuffix As Boolean
   End Class

End Namespace
