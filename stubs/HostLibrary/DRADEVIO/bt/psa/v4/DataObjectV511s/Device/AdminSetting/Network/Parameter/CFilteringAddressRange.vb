' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CFilteringAddressRange.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   ''' <summary>Device.AdminSetting.Network.Parameter.CFilteringAddressRange</summary>
   <Serializable()>
   Public Class CFilteringAddressRange

      Public Property EndAddress As String = ""
      Public Property Index As String = ""
      Public Property StartAddress As String = ""
   End Class

End Namespace
