' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CSearchablePdfLanguage.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter

   ''' <summary>Device.AdminSetting.Permanent.Parameter.CSearchablePdfLanguage</summary>
   <Serializable()>
   Public Class CSearchablePdfLanguage

      Public Property Language As String = ""
   End Class

End Namespace
