' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CSystemConnection.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo

   <Serializable()>
   Public Class CSystemConnection
      Inherits CDataObject

      Public Property IsPrefixSuffix As Boolean
   End Class

End Namespace
