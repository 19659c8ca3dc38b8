' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV401 (device data model, format v4.0.1): Device.UserAuth.CTrackInfoCollection.
Namespace DRADEVIO.bt.psa.v4.DataObjectV401.Device.UserAuth

   ''' <summary>
   ''' The departments (tracks) in the v4.0.1 format.
   ''' </summary>
   <Serializable()> _
   Public Class CTrackInfoCollection
      Inherits List(Of CTrackInfo)

      ''' <summary>
      ''' The key under which the clipboard keeps this list.
      ''' </summary>
      Public ReadOnly Property VersionKey As String
         Get
            Return CDevice.VERSION_KEY & ".CTrackInfoCollection"
         End Get
      End Property

      Public Function Copy() As CTrackInfoCollection
         Dim ret As New CTrackInfoCollection
         For Each item As CTrackInfo In Me
            ret.Add(item.Copy())
         Next
         Return ret
      End Function

   End Class

End Namespace
