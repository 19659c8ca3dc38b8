' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CAbbrCollection.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address

   ''' <summary>Device.Address.CAbbrCollection</summary>
   <Serializable()>
   Public Class CAbbrCollection
      Inherits Global.System.Collections.Generic.List(Of Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CAbbr)

      Public Function Copy() As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CAbbrCollection
         Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.DeepCopy(Me)
      End Function

      Public Property IsEdited As Boolean
      Public Property IsError As Boolean
      Public Property VersionKey As String = ""
   End Class

End Namespace
