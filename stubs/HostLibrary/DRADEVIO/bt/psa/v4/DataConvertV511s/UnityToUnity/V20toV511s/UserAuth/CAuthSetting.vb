' Stand-in for the host library DRADEVIO.bt.psa.v4.DataConvertV511s.UnityToUnity (conversion between data format versions): V20toV511s.UserAuth.CAuthSetting.
Namespace DRADEVIO.bt.psa.v4.DataConvertV511s.UnityToUnity.V20toV511s.UserAuth

   ''' <summary>
   ''' Converts an authentication setting from the v2.0 format to the v5.1s format.
   ''' </summary>
   Public Class CAuthSetting

      Public Shared Function ConvertItem(ByVal src As DRADEVIO.bt.psa.v2.DataObject.Device.UserAuth.CAuthSetting, Optional ByVal target As Object = Nothing) As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.CAuthSetting
         Dim ret As New DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.CAuthSetting
         ret.AuthMode.AuthType = src.AuthMode.AuthType
         ret.AuthMode.AssignedAuthUser = src.AuthMode.AssignedAuthUser
         ret.TrackMode.TrackType = src.TrackMode.TrackType
         Return ret
      End Function

   End Class

End Namespace
