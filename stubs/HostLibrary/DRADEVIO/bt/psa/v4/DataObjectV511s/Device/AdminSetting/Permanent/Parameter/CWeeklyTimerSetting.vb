' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CWeeklyTimerSetting.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter

   ''' <summary>Device.AdminSetting.Permanent.Parameter.CWeeklyTimerSetting</summary>
   <Serializable()>
   Public Class CWeeklyTimerSetting

      Public Property Enable As String = ""
      Public Property IsEnable() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(Enable)
         End Get
         Set(ByVal value As Boolean)
            Enable = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property
      Public Property OffTime As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CWeeklyTimerSetting.COffTime = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CWeeklyTimerSetting.COffTime()
      Public Property OnTime As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CWeeklyTimerSetting.COnTime = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CWeeklyTimerSetting.COnTime()
      Public Property Week As String = ""

      ''' <summary>‹Parameter.CWeeklyTimerSetting.OffTime›</summary>
      <Serializable()>
      Public Class COffTime

         Public Property Hour As String = ""
         Public Property Minute As String = ""
      End Class

      ''' <summary>‹Parameter.CWeeklyTimerSetting.OnTime›</summary>
      <Serializable()>
      Public Class COnTime

         Public Property Hour As String = ""
         Public Property Minute As String = ""
      End Class
   End Class

End Namespace
