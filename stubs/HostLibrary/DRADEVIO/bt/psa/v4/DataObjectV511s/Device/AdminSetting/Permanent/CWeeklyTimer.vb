' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CWeeklyTimer.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent

   ''' <summary>Device.AdminSetting.Permanent.CWeeklyTimer</summary>
   <Serializable()>
   Public Class CWeeklyTimer

      Public Property Enable As String = ""
      Public Property IsEnable() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(Enable)
         End Get
         Set(ByVal value As Boolean)
            Enable = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property LunchTime As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CWeeklyTimer.CLunchTime = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CWeeklyTimer.CLunchTime()
      Public Property OverTime As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CWeeklyTimer.COverTime = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CWeeklyTimer.COverTime()
      Public Property WeeklyTimerSettingList As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CWeeklyTimer.CWeeklyTimerSettingList = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CWeeklyTimer.CWeeklyTimerSettingList()

      ''' <summary>‹Permanent.CWeeklyTimer.LunchTime›</summary>
      <Serializable()>
      Public Class CLunchTime

         Public Property Enable As String = ""
         Public Property IsEnable() As Boolean
            Get
               Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(Enable)
            End Get
            Set(ByVal value As Boolean)
               Enable = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
            End Set
         End Property

         Public Property OffTime As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CWeeklyTimer.CLunchTime.COffTime = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CWeeklyTimer.CLunchTime.COffTime()
         Public Property OnTime As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CWeeklyTimer.CLunchTime.COnTime = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CWeeklyTimer.CLunchTime.COnTime()

         ''' <summary>‹Permanent.CWeeklyTimer.LunchTime.OffTime›</summary>
         <Serializable()>
         Public Class COffTime

            Public Property Hour As String = ""
            Public Property Minute As String = ""
         End Class

         ''' <summary>‹Permanent.CWeeklyTimer.LunchTime.OnTime›</summary>
         <Serializable()>
         Public Class COnTime

            Public Property Hour As String = ""
            Public Property Minute As String = ""
         End Class
      End Class

      ''' <summary>‹Permanent.CWeeklyTimer.OverTime›</summary>
      <Serializable()>
      Public Class COverTime

         Public Property Enable As String = ""
         Public Property IsEnable() As Boolean
            Get
               Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(Enable)
            End Get
            Set(ByVal value As Boolean)
               Enable = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
            End Set
         End Property
         Public Property IsPasswordEnable As Boolean
         Public Property Password As String = ""
      End Class

      ''' <summary>‹Permanent.CWeeklyTimer.WeeklyTimerSettingList›</summary>
      <Serializable()>
      Public Class CWeeklyTimerSettingList
         Inherits Global.System.Collections.Generic.List(Of Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CWeeklyTimerSetting)

      End Class
   End Class

End Namespace
