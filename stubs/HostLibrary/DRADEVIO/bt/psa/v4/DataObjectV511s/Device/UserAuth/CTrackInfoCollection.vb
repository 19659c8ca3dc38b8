' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CTrackInfoCollection.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth

   ''' <summary>Device.UserAuth.CTrackInfoCollection</summary>
   <Serializable()>
   Public Class CTrackInfoCollection
      Inherits Global.System.Collections.Generic.List(Of Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.CTrackInfo)

      Public Function Copy() As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.CTrackInfoCollection
         Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.DeepCopy(Me)
      End Function

      Public Function GetEntryCount() As Integer
         Throw New NotImplementedException()
      End Function

      Public Property IsEdited As Boolean
      Public Function IsError() As Boolean
         Throw New NotImplementedException()
      End Function

      Public Property VersionKey As String = ""
   End Class

End Namespace
