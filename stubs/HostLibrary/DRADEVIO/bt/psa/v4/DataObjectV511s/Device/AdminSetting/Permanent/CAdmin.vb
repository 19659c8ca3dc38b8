' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CAdmin.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent

   <Serializable()>
   Public Class CAdmin
      Inherits CDataObject

      Public Property Address As String = ""
      Public Property InternalTelephone As String = ""
      Public Property Name As String = ""
   End Class

End Namespace
