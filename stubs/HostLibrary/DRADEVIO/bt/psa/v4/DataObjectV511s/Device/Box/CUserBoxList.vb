' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CUserBoxList.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Box

   ''' <summary>A list of CBoxInfo.</summary>
   <Serializable()>
   Public Class CUserBoxList
      Inherits CDataList(Of Device.Box.CBoxInfo)
   End Class

End Namespace
