' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CDevice.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s

   ''' <summary>CDevice</summary>
   <Serializable()>
   Public Class CDevice
      Implements Global.DRADEVIO.bt.psa.v2.DataObject.IDevice

      Public Property AdminDeviceInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice.CAdminDeviceInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice.CAdminDeviceInfo()
      Public Function Copy() As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice
         Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.DeepCopy(Me)
      End Function

      Public Property DeviceData As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceData = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceData()
      Public Property DeviceDataB01 As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceData = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceData()
      Public Property DeviceDataB02 As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceData = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceData()
      Public Property FWVersion As String = ""
      Public Property HostAddress As String = ""
      Public Function Key() As String
         Throw New NotImplementedException()
      End Function

      Public Property MacAddress As String = ""
      Public Property ModelName As String = ""
      Public Property SysName As String = ""
      Public Property SysObjectId As String = ""
      Public Function WhatIsMyFaxMarketArea() As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.FaxMarketAreaType
         Throw New NotImplementedException()
      End Function

      Public Function WhatIsMyMarketArea() As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.MarketAreaType
         Throw New NotImplementedException()
      End Function


      ''' <summary>‹DataObjectV511s.CDevice.AdminDeviceInfo›</summary>
      <Serializable()>
      Public Class CAdminDeviceInfo

         Public Function Copy() As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice.CAdminDeviceInfo
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.DeepCopy(Me)
         End Function

         Public Property EnableFunctionInfo2 As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice.CAdminDeviceInfo.CEnableFunctionInfo2 = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice.CAdminDeviceInfo.CEnableFunctionInfo2()

         ''' <summary>‹DataObjectV511s.CDevice.AdminDeviceInfo.EnableFunctionInfo2›</summary>
         <Serializable()>
         Public Class CEnableFunctionInfo2

            Public Property FunctionBitStatus As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice.CAdminDeviceInfo.CEnableFunctionInfo2.CFunctionBitStatus = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice.CAdminDeviceInfo.CEnableFunctionInfo2.CFunctionBitStatus()

            ''' <summary>‹DataObjectV511s.CDevice.AdminDeviceInfo.EnableFunctionInfo2.FunctionBitStatus›</summary>
            <Serializable()>
            Public Class CFunctionBitStatus

               Public Property FunctionCode As String = ""
               Public Property IsFEK As Boolean
               Public Property IsSEARCHABLE_PDF As Boolean
            End Class
         End Class
      End Class
   End Class

End Namespace
