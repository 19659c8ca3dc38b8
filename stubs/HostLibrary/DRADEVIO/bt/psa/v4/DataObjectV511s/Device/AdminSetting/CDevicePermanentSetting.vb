' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CDevicePermanentSetting.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting

   ''' <summary>Device.AdminSetting.CDevicePermanentSetting</summary>
   <Serializable()>
   Public Class CDevicePermanentSetting

      Public Property Admin As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CAdmin = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CAdmin()
      Public Property AuthDeviceSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CAuthDeviceSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CAuthDeviceSetting()
      Public Property Box As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CBox = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CBox()
      Public Property DateTimeSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CDateTimeSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CDateTimeSetting()
      Public Property Fax As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CPermanentFax = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CPermanentFax()
      Public Property HeaderFooterInf As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CHeaderFooterInf = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CHeaderFooterInf()
      Public Property NetworkFaxPermanentInf As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CNetworkFaxPermanentInf = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CNetworkFaxPermanentInf()
      Public Property OperationLevel As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.COperationLevel = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.COperationLevel()
      Public Property Panel As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.CDevicePermanentSetting.CPanel = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.CDevicePermanentSetting.CPanel()
      Public Property Power As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CPower = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CPower()
      Public Property ReferLicenceSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CReferLicenceSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CReferLicenceSetting()
      Public Property Scan As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CScan = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CScan()
      Public Property Security As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CSecurity = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CSecurity()
      Public Property Tsi As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CTsi = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CTsi()
      Public Property WeeklyTimer As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CWeeklyTimer = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CWeeklyTimer()
      Public Property WorkingDaySetting As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CWorkingDaySetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CWorkingDaySetting()

      ''' <summary>‹CDevicePermanentSetting.Panel›</summary>
      <Serializable()>
      Public Class CPanel

         Public Property Unit As String = ""
      End Class
   End Class

End Namespace
