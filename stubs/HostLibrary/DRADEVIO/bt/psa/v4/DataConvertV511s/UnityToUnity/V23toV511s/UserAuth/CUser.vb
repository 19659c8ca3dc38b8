' Stand-in for the host library DRADEVIO.bt.psa.v4.DataConvertV511s.UnityToUnity (conversion between data format versions): V23toV511s.UserAuth.CUser.
Namespace DRADEVIO.bt.psa.v4.DataConvertV511s.UnityToUnity.V23toV511s.UserAuth

   ''' <summary>
   ''' Converts users from the v2.3 format to the v5.1s format.
   ''' </summary>
   Public Class CUser

      Public Shared Function CreateCollection(ByVal srcCollection As DRADEVIO.bt.psa.v2.DataObjectV23.Device.UserAuth.CUserInfoCollection) As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.CUserInfoCollection
         Dim retCollection As New DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.CUserInfoCollection
         For Each src As DRADEVIO.bt.psa.v2.DataObjectV23.Device.UserAuth.CUserInfo In srcCollection
            retCollection.Add(ConvertItem(src))
         Next
         Return retCollection
      End Function

      Public Shared Function ConvertItem(ByVal src As DRADEVIO.bt.psa.v2.DataObjectV23.Device.UserAuth.CUserInfo) As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.CUserInfo
         Dim ret As New DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.CUserInfo
         ret.EditFlag = CConvertCommon.ToV511sEditFlag(src.EditFlag)
         ret.IsEntry = src.IsEntry
         ret.AuthUserSetting.UserName = src.AuthUserSetting.UserName
         ret.AuthUserSetting.Password = src.AuthUserSetting.Password
         ret.AuthUserSetting.Address = src.AuthUserSetting.Address
         ret.AuthUserSetting.TrackName = src.AuthUserSetting.TrackName
         ret.AuthUserSetting.ServerName = src.AuthUserSetting.ServerName
         ret.UserAuthData.AuthData = src.UserAuthData.AuthData
         Return ret
      End Function

   End Class

End Namespace
