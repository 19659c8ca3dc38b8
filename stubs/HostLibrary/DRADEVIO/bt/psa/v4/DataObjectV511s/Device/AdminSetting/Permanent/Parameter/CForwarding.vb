' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CForwarding.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter

   <Serializable()>
   Public Class CForwarding
      Inherits CDataObject

      Public Property Condition As String = ""
      Public Property Kind As String = ""
      Public Property LineType As String = ""
      Public Property TargetNo As String = ""
      Public Property ToInfo As String = ""
   End Class

End Namespace
