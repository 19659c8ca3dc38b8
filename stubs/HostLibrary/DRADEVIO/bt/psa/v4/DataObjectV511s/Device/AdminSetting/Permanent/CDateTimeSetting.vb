' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CDateTimeSetting.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent

   ''' <summary>Device.AdminSetting.Permanent.CDateTimeSetting</summary>
   <Serializable()>
   Public Class CDateTimeSetting

      Public Property ComDateTime As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CCommonTime = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CCommonTime()
      Public Property SummerTime As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CDateTimeSetting.CSummerTime = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CDateTimeSetting.CSummerTime()

      ''' <summary>‹CDateTimeSetting.SummerTime›</summary>
      <Serializable()>
      Public Class CSummerTime

         Public Property Enable As String = ""
         Public Property Value As String = ""
      End Class
   End Class

End Namespace
