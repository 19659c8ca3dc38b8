' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CDeviceData.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device

   <Serializable()>
   Public Class CDeviceData
      Inherits CDataObject

      Public Property Address As New Device.CAddress()
      Public Property Authentication As New Device.CAuthentication()
      Public Property DeviceAdminSetting As New Device.CDeviceAdminSetting()
      Public Property DeviceBox As New Device.CDeviceBox()

      ''' <summary>A deep copy: it shares no object with this one.</summary>
      Public Function Copy() As CDeviceData
         Return CDataModelCopy.DeepCopy(Me)
      End Function

      ''' <summary>The unit of lengths the panel uses (PermanentSetting.Panel.Unit: "Metric", "Inch" ...).</summary>
      Public ReadOnly Property WhatIsMyUnitType() As Device.Common.CEnumDefine.UnitType
         Get
            Dim strUnit As String = DeviceAdminSetting.PermanentSetting.Panel.Unit
            If strUnit.StartsWith("Inch", StringComparison.OrdinalIgnoreCase) Then
               If strUnit.IndexOf("Decimal", StringComparison.OrdinalIgnoreCase) >= 0 Then Return Device.Common.CEnumDefine.UnitType.INCH_DECIMAL
               Return Device.Common.CEnumDefine.UnitType.INCH_FRACTIONS
            End If
            Return Device.Common.CEnumDefine.UnitType.UnitTypeMetric
         End Get
      End Property
   End Class

End Namespace
