' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CDevice.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s

   <Serializable()>
   Public Class CDevice
      Inherits CDataObject
      Implements v2.DataObject.IDevice

      Public Property AdminDeviceInfo As New CAdminDeviceInfo()
      Public Property DeviceData As New Device.CDeviceData()
      Public Property DeviceDataB01 As New Device.CDeviceData()
      Public Property DeviceDataB02 As New Device.CDeviceData()
      Public Property FWVersion As String = ""
      Public Property HostAddress As String = ""
      Public Property MacAddress As String = ""
      Public Property ModelName As String = ""
      Public Property SysName As String = ""
      Public Property SysObjectId As String = ""

      ''' <summary>A deep copy: it shares no object with this one.</summary>
      Public Function Copy() As CDevice
         Return CDataModelCopy.DeepCopy(Me)
      End Function

      ''' <summary>The key of this data format: the results of a load are filed under it.</summary>
      Public Function Key() As String
         Return Me.GetType().FullName
      End Function

      ''' <summary>The fax market area the device reports (DeviceGeneralInfo.MarketArea); Other when it names none of them.</summary>
      Public Function WhatIsMyFaxMarketArea() As Device.Common.CEnumDefine.FaxMarketAreaType
         Dim result As Device.Common.CEnumDefine.FaxMarketAreaType
         Dim strArea As String = DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.MarketArea
         If strArea <> "" AndAlso [Enum].TryParse(strArea, True, result) Then Return result
         Return Device.Common.CEnumDefine.FaxMarketAreaType.Other
      End Function

      ''' <summary>The market area the device reports (DeviceGeneralInfo.MarketArea).</summary>
      Public Function WhatIsMyMarketArea() As Device.Common.CEnumDefine.MarketAreaType
         Dim strArea As String = DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.MarketArea.Replace("_", "").ToUpperInvariant()
         Select Case strArea
            Case "JAPAN"
               Return Device.Common.CEnumDefine.MarketAreaType.mJapan
            Case "NORTHAMERICA", "USA"
               Return Device.Common.CEnumDefine.MarketAreaType.North_America
            Case "NONRESTRICTED"
               Return Device.Common.CEnumDefine.MarketAreaType.NonRestricted
         End Select
         Return Device.Common.CEnumDefine.MarketAreaType.Other
      End Function

      ''' <summary>The AdminDeviceInfo part of CDevice.</summary>
      <Serializable()>
      Public Class CAdminDeviceInfo
         Inherits CDataObject

         Public Property EnableFunctionInfo2 As New CEnableFunctionInfo2()
         Public Property PrinterStatus As Device.AdminInfo.Status.CPrinterStatus.EDevicePrinterStatus
         ''' <summary>The device's own counters by counter type (total, copy, print, scan/fax), as MfpCounterInfo shows them.</summary>
         Public Property Counter As New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CAuthCounter()
         Public Property ScannerStatus As Device.AdminInfo.Status.CScannerStatus.EDeviceScannerStatus

         ''' <summary>A deep copy: it shares no object with this one.</summary>
         Public Function Copy() As CAdminDeviceInfo
            Return CDataModelCopy.DeepCopy(Me)
         End Function

         ''' <summary>The EnableFunctionInfo2 part of AdminDeviceInfo.</summary>
         <Serializable()>
         Public Class CEnableFunctionInfo2
            Inherits CDataObject

            Public Property FunctionBitStatus As New CFunctionBitStatus()

            ''' <summary>The FunctionBitStatus part of EnableFunctionInfo2.</summary>
            <Serializable()>
            Public Class CFunctionBitStatus
               Inherits CDataObject

               Public Property FunctionCode As String = ""
               Public Property IsFEK As Boolean
               Public Property IsSEARCHABLE_PDF As Boolean
            End Class
         End Class
      End Class
   End Class

End Namespace
