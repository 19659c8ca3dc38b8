' Stand-in for the host library DRADEVIO.bt.psa.v4.DataConvertV511s.UnityToUnity (conversion between data format versions): V511stoV20.CConvertDevice.
Namespace DRADEVIO.bt.psa.v4.DataConvertV511s.UnityToUnity.V511stoV20

   ''' <summary>
   ''' Converts a device, or one set of its data, from the v5.1s format to the v2.0 format: the
   ''' speed dials, departments, users and the authentication and department modes.
   ''' </summary>
   Public Class CConvertDevice

      ''' <summary>
      ''' The device in the v2.0 format; its DeviceDataB02 is converted from the source's, and its
      ''' DeviceData from the source's where the source holds one (an exported backup holds only
      ''' the settings as read).
      ''' </summary>
      Public Shared Function DeviceToV20(ByVal src As DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice) As DRADEVIO.bt.psa.v2.DataObject.CDevice
         Dim ret As New DRADEVIO.bt.psa.v2.DataObject.CDevice
         If src.DeviceData IsNot Nothing Then ret.DeviceData = DataDataToV20(src.DeviceData)
         ret.DeviceDataB02 = DataDataToV20(src.DeviceDataB02)
         Return ret
      End Function

      Public Shared Function DataDataToV20(ByVal src As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceData) As DRADEVIO.bt.psa.v2.DataObject.Device.CDeviceData
         Dim ret As New DRADEVIO.bt.psa.v2.DataObject.Device.CDeviceData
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
