' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CSearchablePdfLanguage.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter

   <Serializable()>
   Public Class CSearchablePdfLanguage
      Inherits CDataObject

      Public Property Language As String = ""
   End Class

End Namespace
