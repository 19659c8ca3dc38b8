' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CDeviceGeneralInfo.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo

   <Serializable()>
   Public Class CDeviceGeneralInfo
      Inherits CDataObject

      Public Property GeneralContact As New Device.AdminSetting.DetailInfo.CGeneralContact()
      Public Property MarketArea As String = ""
      Public Property SerialNumber As String = ""
      Public Property UserContanct As New CUserContanct()

      ''' <summary>The UserContanct part of CDeviceGeneralInfo.</summary>
      <Serializable()>
      Public Class CUserContanct
         Inherits CDataObject

         Public Property Location As String = ""
         Public Property Name As String = ""
      End Class
   End Class

End Namespace
