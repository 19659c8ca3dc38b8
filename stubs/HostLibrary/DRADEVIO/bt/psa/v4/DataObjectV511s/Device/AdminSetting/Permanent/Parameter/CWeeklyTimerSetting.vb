' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CWeeklyTimerSetting.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter

   <Serializable()>
   Public Class CWeeklyTimerSetting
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
      Public Property OffTime As New COffTime()
      Public Property OnTime As New COnTime()
      Public Property Week As String = ""

      ''' <summary>The OffTime part of CWeeklyTimerSetting.</summary>
      <Serializable()>
      Public Class COffTime
         Inherits CDataObject

         Public Property Hour As String = ""
         Public Property Minute As String = ""
      End Class

      ''' <summary>The OnTime part of CWeeklyTimerSetting.</summary>
      <Serializable()>
      Public Class COnTime
         Inherits CDataObject

         Public Property Hour As String = ""
         Public Property Minute As String = ""
      End Class
   End Class

End Namespace
