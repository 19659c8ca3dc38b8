' Stand-in for the host library DRADEVIO.bt.psa.v4.DataConvertV511s.UnityToUnity (conversion between data format versions): V32toV31.CConvertDevice.
Namespace DRADEVIO.bt.psa.v4.DataConvertV511s.UnityToUnity.V32toV31

   ''' <summary>
   ''' Converts a device, or one set of its data, from the v3.2 format to the v3.1 format: the
   ''' speed dials, departments, users and the authentication and department modes.
   ''' </summary>
   Public Class CConvertDevice

      ''' <summary>
      ''' The device in the v3.1 format; its DeviceDataB02 is converted from the source's.
      ''' </summary>
      Public Shared Function DeviceToV31(ByVal src As DRADEVIO.bt.psa.v3.DataObjectV32.CDevice) As DRADEVIO.bt.psa.v3.DataObjectV31.CDevice
         Dim ret As New DRADEVIO.bt.psa.v3.DataObjectV31.CDevice
         ret.DeviceDataB02 = DataDataToV31(src.DeviceDataB02)
         Return ret
      End Function

      Public Shared Function DataDataToV31(ByVal src As DRADEVIO.bt.psa.v3.DataObjectV32.Device.CDeviceData) As DRADEVIO.bt.psa.v3.DataObjectV31.Device.CDeviceData
         Dim ret As New DRADEVIO.bt.psa.v3.DataObjectV31.Device.CDeviceData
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
