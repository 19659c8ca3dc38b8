' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CFilteringAddressRange.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   <Serializable()>
   Public Class CFilteringAddressRange
      Inherits CDataObject

      Public Property EndAddress As String = ""
      Public Property Index As String = ""
      Public Property StartAddress As String = ""
   End Class

End Namespace
