' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CGroupAbbrCollection.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address

   ''' <summary>Device.Address.CGroupAbbrCollection</summary>
   <Serializable()>
   Public Class CGroupAbbrCollection
      Inherits Global.System.Collections.Generic.List(Of Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CGroupAbbr)

      Public Function IsEdited() As Boolean
         Throw New NotImplementedException()
      End Function

      Public Function IsError() As Boolean
         Throw New NotImplementedException()
      End Function

   End Class

End Namespace
