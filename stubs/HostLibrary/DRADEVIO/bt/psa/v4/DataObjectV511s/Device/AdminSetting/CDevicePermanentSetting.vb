' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CDevicePermanentSetting.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting

   <Serializable()>
   Public Class CDevicePermanentSetting
      Inherits CDataObject

      Public Property Admin As New Device.AdminSetting.Permanent.CAdmin()
      Public Property AuthDeviceSetting As New Device.AdminSetting.Permanent.CAuthDeviceSetting()
      Public Property Box As New Device.AdminSetting.Permanent.CBox()
      Public Property DateTimeSetting As New Device.AdminSetting.Permanent.CDateTimeSetting()
      Public Property Fax As New Device.AdminSetting.Permanent.CPermanentFax()
      Public Property HeaderFooterInf As New Device.AdminSetting.Permanent.CHeaderFooterInf()
      Public Property NetworkFaxPermanentInf As New Device.AdminSetting.Permanent.CNetworkFaxPermanentInf()
      Public Property OperationLevel As New Device.AdminSetting.Permanent.COperationLevel()
      Public Property Panel As New CPanel()
      Public Property Power As New Device.AdminSetting.Permanent.CPower()
      Public Property ReferLicenceSetting As New Device.AdminSetting.Permanent.CReferLicenceSetting()
      Public Property Scan As New Device.AdminSetting.Permanent.CScan()
      Public Property Security As New Device.AdminSetting.Permanent.CSecurity()
      Public Property Tsi As New Device.AdminSetting.Permanent.CTsi()
      Public Property WeeklyTimer As New Device.AdminSetting.Permanent.CWeeklyTimer()
      Public Property WorkingDaySetting As New Device.AdminSetting.Permanent.CWorkingDaySetting()

      ''' <summary>The Panel part of CDevicePermanentSetting.</summary>
      <Serializable()>
      Public Class CPanel
         Inherits CDataObject

         Public Property Unit As String = ""
      End Class
   End Class

End Namespace
