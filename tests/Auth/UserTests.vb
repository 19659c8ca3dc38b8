Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define
Imports DevUserAuth = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth
Imports DevPermanent = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common

Namespace Auth
   ''' <summary>
   ''' A user as the user dialog hands it to Utility.CUser.Validator on OK: a name another user
   ''' holds, a card ID another user holds and an empty required name are refused.
   ''' </summary>
   Public Class UserTests

      Private ReadOnly myUsers As New DevUserAuth.CUserInfoCollection
      Private ReadOnly myAuthSetting As New DevUserAuth.CAuthSetting
      Private ReadOnly mySecurity As New DevPermanent.CSecurity
      Private ReadOnly myAuthDevice As New DevPermanent.CAuthDeviceSetting

      Public Sub New()
         Global.Tests.Define.DefinitionFilesTests.InitDefinitions()
         Validater.InitAuth_AuthUserSetting()
         myAuthSetting.AuthMode.AuthType = "Device"
         myUsers.Add(NewUser("alice", "0123456789ABCDEF"))
         myAuthDevice.DeviceAuthMethod = "CardAuth"
         myAuthDevice.CardAuthSetting.CardType = "Felica"
      End Sub

      Private Shared Function NewUser(ByVal strName As String, ByVal strCardId As String) As DevUserAuth.CUserInfo
         Dim objUser As New DevUserAuth.CUserInfo
         objUser.EditFlag = CEnumDefine.EEditFlag.NORMAL
         objUser.AuthUserSetting.UserName = strName
         objUser.UserAuthData.AuthData = strCardId
         Return objUser
      End Function

      Private Function Validate(ByVal objUser As DevUserAuth.CUserInfo, ByRef strError As String) As Boolean
         Return Utility.CUser.Validator(objUser, mySecurity, myAuthSetting, 1, myUsers, New DevUserAuth.CTrackInfoCollection, False, strError, myAuthDevice)
      End Function

      <Fact>
      Public Sub ANameAnotherUserHoldsIsRefused()
         Dim strError As String = ""
         Dim objUser As DevUserAuth.CUserInfo = NewUser("alice", "")
         Assert.False(Validate(objUser, strError))
         Assert.Equal("ValidateError_UserNameDuplicated", strError)
         Assert.Equal(CEnumDefine.EEditFlag.DUPLICATE, objUser.EditFlag)

         objUser.AuthUserSetting.UserName = "bob"
         Assert.True(Validate(objUser, strError))
         Assert.Equal("", strError)
      End Sub

      <Fact>
      Public Sub ACardIdAnotherUserHoldsIsRefused()
         Dim strError As String = ""
         Dim objUser As DevUserAuth.CUserInfo = NewUser("bob", "0123456789ABCDEF")
         Assert.False(Validate(objUser, strError))
         Assert.Equal("Message_IcCard_Repeat_Error", strError)
         Assert.Equal(Constant.Fixed.AUTH_USER_SETTING.IcCard_ID_Input_Error, Validater.ErrorItem_AUTH_USER_SETTING)

         objUser.UserAuthData.AuthData = "FEDCBA9876543210"
         Assert.True(Validate(objUser, strError))
      End Sub

      <Fact>
      Public Sub AnEmptyNameIsRefused()
         Dim strError As String = ""
         Dim objUser As DevUserAuth.CUserInfo = NewUser("", "")
         Assert.False(Validate(objUser, strError))
         Assert.Equal(Constant.Fixed.AUTH_USER_SETTING.UserName, Validater.ErrorItem_AUTH_USER_SETTING)
         Assert.Equal(CEnumDefine.EEditFlag.ERROR, objUser.EditFlag)
      End Sub

   End Class
End Namespace
