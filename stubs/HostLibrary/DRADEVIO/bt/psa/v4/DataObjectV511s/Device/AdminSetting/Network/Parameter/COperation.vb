' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): COperation.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   <Serializable()>
   Public Class COperation
      Inherits CDataObject

      Public Property Index As String = ""
      Public Property Type As String = ""
      Public Property IsEnable As Boolean
   End Class

End Namespace
