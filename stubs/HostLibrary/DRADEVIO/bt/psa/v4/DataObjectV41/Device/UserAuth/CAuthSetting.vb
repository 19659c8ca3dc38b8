' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV41 (device data model, format v4.1): Device.UserAuth.CAuthSetting.
Namespace DRADEVIO.bt.psa.v4.DataObjectV41.Device.UserAuth

   ''' <summary>
   ''' The authentication mode (Device, Server, ...) and the track mode (None,
   ''' OnWithUserAuthentication, AccountPassword, Password) in the v4.1 format.
   ''' </summary>
   <Serializable()> _
   Public Class CAuthSetting

      Public Property AuthMode As CAuthMode = New CAuthMode
      Public Property TrackMode As CTrackMode = New CTrackMode

      Public Function Copy() As CAuthSetting
         Dim ret As CAuthSetting = CType(Me.MemberwiseClone(), CAuthSetting)
         ret.AuthMode = New CAuthMode With {.AuthType = Me.AuthMode.AuthType, .AssignedAuthUser = Me.AuthMode.AssignedAuthUser}
         ret.TrackMode = New CTrackMode With {.TrackType = Me.TrackMode.TrackType}
         Return ret
      End Function

      <Serializable()> _
      Public Class CAuthMode
         Public Property AuthType As String = ""
         Public Property AssignedAuthUser As String = ""
      End Class

      <Serializable()> _
      Public Class CTrackMode
         Public Property TrackType As String = ""
      End Class

   End Class

End Namespace
