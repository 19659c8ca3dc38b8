' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CProgramKeyCollection.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address

   ''' <summary>Device.Address.CProgramKeyCollection</summary>
   <Serializable()>
   Public Class CProgramKeyCollection
      Inherits Global.System.Collections.Generic.List(Of Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey)

      Public Function IsEdited() As Boolean
         Throw New NotImplementedException()
      End Function

      Public Function IsError() As Boolean
         Throw New NotImplementedException()
      End Function

   End Class

End Namespace
