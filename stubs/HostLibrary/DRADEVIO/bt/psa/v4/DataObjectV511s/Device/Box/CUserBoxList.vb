' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CUserBoxList.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Box

   ''' <summary>Device.Box.CUserBoxList</summary>
   <Serializable()>
   Public Class CUserBoxList
      Inherits Global.System.Collections.Generic.List(Of Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Box.CBoxInfo)

   End Class

End Namespace
