' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CSearchablePdfLanguageCollection.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter

   ''' <summary>Device.AdminSetting.Permanent.Parameter.CSearchablePdfLanguageCollection</summary>
   <Serializable()>
   Public Class CSearchablePdfLanguageCollection
      Inherits Global.System.Collections.Generic.List(Of Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CSearchablePdfLanguage)

   End Class

End Namespace
