' Stand-in for the host library DRADEVIO.bt.psa.v4.DataConvertV511s.UnityToUnity (conversion between data format versions): V401toV511s.CConvertDevice.
Namespace DRADEVIO.bt.psa.v4.DataConvertV511s.UnityToUnity.V401toV511s

   ''' <summary>
   ''' Converts a device, or one set of its data, from the v4.0.1 format to the v5.1s format: the
   ''' speed dials, departments, users and the authentication and department modes.
   ''' </summary>
   Public Class CConvertDevice

      Public Shared Function DataDataToV511s(ByVal src As DRADEVIO.bt.psa.v4.DataObjectV401.Device.CDeviceData) As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceData
         Dim ret As New DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceData
         ret.Address.AbbrCollection = Address.CAbbr.CreateCollection(src.Address.AbbrCollection)
         ret.Authentication.TrackCollection = UserAuth.CTrack.CreateCollection(src.Authentication.TrackCollection)
         ret.Authentication.UserCollection = UserAuth.CUser.CreateCollection(src.Authentication.UserCollection)
         ret.Authentication.AuthSetting.AuthMode.AuthType = src.Authentication.AuthSetting.AuthMode.AuthType
         ret.Authentication.AuthSetting.AuthMode.AssignedAuthUser = src.Authentication.AuthSetting.AuthMode.AssignedAuthUser
         ret.Authentication.AuthSetting.TrackMode.TrackType = src.Authentication.AuthSetting.TrackMode.TrackType
         Return ret
      End Function

   End Class

End Namespace
