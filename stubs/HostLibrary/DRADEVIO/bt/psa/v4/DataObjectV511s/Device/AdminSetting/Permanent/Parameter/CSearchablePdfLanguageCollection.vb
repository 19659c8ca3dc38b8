' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CSearchablePdfLanguageCollection.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter

   ''' <summary>A list of CSearchablePdfLanguage.</summary>
   <Serializable()>
   Public Class CSearchablePdfLanguageCollection
      Inherits CDataList(Of Device.AdminSetting.Permanent.Parameter.CSearchablePdfLanguage)
   End Class

End Namespace
