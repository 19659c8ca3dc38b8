' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CAuthentication.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device

   <Serializable()>
   Public Class CAuthentication
      Inherits CDataObject

      Public Property AuthCapability As New CAuthCapability()
      Public Property AuthSetting As New Device.UserAuth.CAuthSetting()
      Public Property TrackCollection As New Device.UserAuth.CTrackInfoCollection()
      Public Property UserCollection As New Device.UserAuth.CUserInfoCollection()

      ''' <summary>A deep copy: it shares no object with this one.</summary>
      Public Function Copy() As CAuthentication
         Return CDataModelCopy.DeepCopy(Me)
      End Function

      ''' <summary>The number of user entries allowed: AssignedAuthUser when users and tracks share the entries, else MaxEntry.</summary>
      Public Function GetUserMaxEntryCount() As Integer
         If AuthSetting.SimpleAuthenticateMode = Device.UserAuth.CAuthSetting.EAuthModeSimple.UserAuthAndTrack Then
            Return ToCount(AuthSetting.AuthMode.AssignedAuthUser)
         End If
         Return ToCount(AuthCapability.MaxEntry)
      End Function

      ''' <summary>The number of track entries allowed: what users leave of MaxEntry when they share the entries, else MaxEntry.</summary>
      Public Function GetTrackMaxEntryCount() As Integer
         If AuthSetting.SimpleAuthenticateMode = Device.UserAuth.CAuthSetting.EAuthModeSimple.UserAuthAndTrack Then
            Return ToCount(AuthCapability.MaxEntry) - ToCount(AuthSetting.AuthMode.AssignedAuthUser)
         End If
         Return ToCount(AuthCapability.MaxEntry)
      End Function

      Private Shared Function ToCount(ByVal strValue As String) As Integer
         Dim intValue As Integer
         Integer.TryParse(strValue, intValue)
         Return intValue
      End Function

      ''' <summary>The AuthCapability part of CAuthentication.</summary>
      <Serializable()>
      Public Class CAuthCapability
         Inherits CDataObject

         Public Property MaxEntry As String = ""
      End Class
   End Class

End Namespace
