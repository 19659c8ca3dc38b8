' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CWeeklyTimer.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent

   <Serializable()>
   Public Class CWeeklyTimer
      Inherits CDataObject

      Public Property Enable As String = Boolean.FalseString
      Public Property LunchTime As New CLunchTime()
      Public Property OverTime As New COverTime()
      Public Property WeeklyTimerSettingList As New CWeeklyTimerSettingList()

      Public Property IsEnable() As Boolean
         Get
            Return CDataModelCopy.IsOn(Enable)
         End Get
         Set(ByVal value As Boolean)
            Enable = CDataModelCopy.OnText(value)
         End Set
      End Property

      ''' <summary>The LunchTime part of CWeeklyTimer.</summary>
      <Serializable()>
      Public Class CLunchTime
         Inherits CDataObject

         Public Property Enable As String = Boolean.FalseString
         Public Property OffTime As New COffTime()
         Public Property OnTime As New COnTime()

         Public Property IsEnable() As Boolean
            Get
               Return CDataModelCopy.IsOn(Enable)
            End Get
            Set(ByVal value As Boolean)
               Enable = CDataModelCopy.OnText(value)
            End Set
         End Property

         ''' <summary>The OffTime part of LunchTime.</summary>
         <Serializable()>
         Public Class COffTime
            Inherits CDataObject

            Public Property Hour As String = ""
            Public Property Minute As String = ""
         End Class

         ''' <summary>The OnTime part of LunchTime.</summary>
         <Serializable()>
         Public Class COnTime
            Inherits CDataObject

            Public Property Hour As String = ""
            Public Property Minute As String = ""
         End Class
      End Class

      ''' <summary>The OverTime part of CWeeklyTimer.</summary>
      <Serializable()>
      Public Class COverTime
         Inherits CDataObject

         Public Property Enable As String = ""
         Public Property IsEnable() As Boolean
            Get
               Return CDataModelCopy.IsOn(Enable)
            End Get
            Set(ByVal value As Boolean)
               Enable = CDataModelCopy.OnText(value)
            End Set
         End Property
         Public Property IsPasswordEnable As Boolean
         Public Property Password As String = ""
      End Class

      ''' <summary>The WeeklyTimerSettingList part of CWeeklyTimer.</summary>
      <Serializable()>
      Public Class CWeeklyTimerSettingList
         Inherits CDataList(Of Device.AdminSetting.Permanent.Parameter.CWeeklyTimerSetting)
      End Class
   End Class

End Namespace
