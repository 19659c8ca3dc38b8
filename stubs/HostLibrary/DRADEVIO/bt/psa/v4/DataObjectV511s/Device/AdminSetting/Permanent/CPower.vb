' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CPower.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent

   ''' <summary>Device.AdminSetting.Permanent.CPower</summary>
   <Serializable()>
   Public Class CPower

      Public Property LowPower As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CPower.CLowPower = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CPower.CLowPower()
      Public Property SavePowerKey As String = ""
      Public Property SleepMode As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CPower.CSleepMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CPower.CSleepMode()

      ''' <summary>‹CPower.LowPower›</summary>
      <Serializable()>
      Public Class CLowPower

         Public Property Value As String = ""
      End Class

      ''' <summary>‹CPower.SleepMode›</summary>
      <Serializable()>
      Public Class CSleepMode

         Public Property Enable As String = ""
         Public Property IsEnable() As Boolean
            Get
               Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(Enable)
            End Get
            Set(ByVal value As Boolean)
               Enable = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
            End Set
         End Property
         Public Property Value As String = ""
      End Class
   End Class

End Namespace
