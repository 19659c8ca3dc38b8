' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CWorkingDaySetting.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent

   ''' <summary>Device.AdminSetting.Permanent.CWorkingDaySetting</summary>
   <Serializable()>
   Public Class CWorkingDaySetting

      Public Property Month As String = ""
      Public Property WorkingDaySettingList As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CWorkingDaySetting.CWorkingDaySettingList = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CWorkingDaySetting.CWorkingDaySettingList()
      Public Property Year As String = ""

      ''' <summary>‹CWorkingDaySetting.WorkingDaySettingList›</summary>
      <Serializable()>
      Public Class CWorkingDaySettingList
         Inherits Global.System.Collections.Generic.List(Of Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CWorkingDay)

      End Class
   End Class

End Namespace
