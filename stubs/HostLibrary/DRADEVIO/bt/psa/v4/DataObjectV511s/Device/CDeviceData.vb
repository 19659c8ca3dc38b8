' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CDeviceData.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device

   ''' <summary>Device.CDeviceData</summary>
   <Serializable()>
   Public Class CDeviceData

      Public Property Address As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CAddress = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CAddress()
      Public Property Authentication As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CAuthentication = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CAuthentication()
      Public Function Copy() As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceData
         Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.DeepCopy(Me)
      End Function

      Public Property DeviceAdminSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceAdminSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceAdminSetting()
      Public Property DeviceBox As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceBox = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceBox()
      Public Property WhatIsMyUnitType As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.UnitType
   End Class

End Namespace
