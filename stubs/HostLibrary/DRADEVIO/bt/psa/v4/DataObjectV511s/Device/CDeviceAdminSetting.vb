' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CDeviceAdminSetting.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device

   <Serializable()>
   Public Class CDeviceAdminSetting
      Inherits CDataObject

      Public Property DeviceDetailInfo As New CDeviceDetailInfo()
      Public Property NetworkSetting As New Device.AdminSetting.CDeviceNetworkSetting()
      Public Property PermanentSetting As New Device.AdminSetting.CDevicePermanentSetting()

      ''' <summary>A deep copy: it shares no object with this one.</summary>
      Public Function Copy() As CDeviceAdminSetting
         Return CDataModelCopy.DeepCopy(Me)
      End Function

      ''' <summary>The DeviceDetailInfo part of CDeviceAdminSetting.</summary>
      <Serializable()>
      Public Class CDeviceDetailInfo
         Inherits CDataObject

         Public Property DeviceGeneralInfo As New Device.AdminSetting.DetailInfo.CDeviceGeneralInfo()
         Public Property ExtensionFunction As New CExtensionFunction()
         Public Property LoadingOption As New Device.AdminSetting.DetailInfo.CLoadingOption()
         Public Property SupportFunction As New Device.AdminSetting.DetailInfo.CSupportFunction()
         Public Property SystemConnection As New Device.AdminSetting.DetailInfo.CSystemConnection()

         ''' <summary>The ExtensionFunction part of DeviceDetailInfo.</summary>
         <Serializable()>
         Public Class CExtensionFunction
            Inherits CDataObject

            Public Property IsCompactXps As Boolean
         End Class
      End Class
   End Class

End Namespace
