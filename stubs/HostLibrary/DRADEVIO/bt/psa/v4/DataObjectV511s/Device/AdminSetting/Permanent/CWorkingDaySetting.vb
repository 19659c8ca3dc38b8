' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CWorkingDaySetting.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent

   <Serializable()>
   Public Class CWorkingDaySetting
      Inherits CDataObject

      Public Property Month As String = ""
      Public Property WorkingDaySettingList As New CWorkingDaySettingList()
      Public Property Year As String = ""

      ''' <summary>The WorkingDaySettingList part of CWorkingDaySetting.</summary>
      <Serializable()>
      Public Class CWorkingDaySettingList
         Inherits CDataList(Of Device.AdminSetting.Permanent.Parameter.CWorkingDay)
      End Class
   End Class

End Namespace
