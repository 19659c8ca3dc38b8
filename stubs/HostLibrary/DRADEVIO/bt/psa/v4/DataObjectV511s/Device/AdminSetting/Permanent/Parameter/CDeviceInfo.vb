' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CDeviceInfo.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter

   ''' <summary>Device.AdminSetting.Permanent.Parameter.CDeviceInfo</summary>
   <Serializable()>
   Public Class CDeviceInfo

      Public Shared Function GetSearchKeyItemList(ByVal arg1 As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice, ByVal arg2 As Boolean) As String
         Throw New NotImplementedException()
      End Function

   End Class

End Namespace
