' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CDeviceAdminSetting.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device

   ''' <summary>Device.CDeviceAdminSetting</summary>
   <Serializable()>
   Public Class CDeviceAdminSetting

      Public Function Copy() As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceAdminSetting
         Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.DeepCopy(Me)
      End Function

      Public Property DeviceDetailInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceAdminSetting.CDeviceDetailInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceAdminSetting.CDeviceDetailInfo()
      Public Property NetworkSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.CDeviceNetworkSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.CDeviceNetworkSetting()
      Public Property PermanentSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.CDevicePermanentSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.CDevicePermanentSetting()

      ''' <summary>‹CDeviceAdminSetting.DeviceDetailInfo›</summary>
      <Serializable()>
      Public Class CDeviceDetailInfo

         Public Property DeviceGeneralInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo.CDeviceGeneralInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo.CDeviceGeneralInfo()
         Public Property ExtensionFunction As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceAdminSetting.CDeviceDetailInfo.CExtensionFunction = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceAdminSetting.CDeviceDetailInfo.CExtensionFunction()
         Public Property LoadingOption As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo.CLoadingOption = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo.CLoadingOption()
         Public Property SupportFunction As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo.CSupportFunction = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo.CSupportFunction()
         Public Property SystemConnection As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo.CSystemConnection = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo.CSystemConnection()

         ''' <summary>‹CDeviceAdminSetting.DeviceDetailInfo.ExtensionFunction›</summary>
         <Serializable()>
         Public Class CExtensionFunction

            Public Property IsCompactXps As Boolean
         End Class
      End Class
   End Class

End Namespace
