' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CDeviceGeneralInfo.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo

   ''' <summary>Device.AdminSetting.DetailInfo.CDeviceGeneralInfo</summary>
   <Serializable()>
   Public Class CDeviceGeneralInfo

      Public Property GeneralContact As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo.CGeneralContact = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo.CGeneralContact()
      Public Property MarketArea As String = ""
      Public Property SerialNumber As String = ""
      Public Property UserContanct As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo.CDeviceGeneralInfo.CUserContanct = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo.CDeviceGeneralInfo.CUserContanct()

      ''' <summary>‹CDeviceGeneralInfo.UserContanct›</summary>
      <Serializable()>
      Public Class CUserContanct

         Public Property Location As String = ""
         Public Property Name As String = ""
      End Class
   End Class

End Namespace
