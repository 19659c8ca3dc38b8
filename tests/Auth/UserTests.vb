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

      ''' <summary>
      ''' The list a user is checked against. Each test starts with only "alice" in it, holding a
      ''' card ID.
      ''' </summary>
      Private ReadOnly myUsers As New DevUserAuth.CUserInfoCollection
      Private ReadOnly myAuthSetting As New DevUserAuth.CAuthSetting
      Private ReadOnly mySecurity As New DevPermanent.CSecurity
      ''' <summary>
      ''' Set to card authentication in the constructor, so the validator also compares card IDs.
      ''' </summary>
      Private ReadOnly myAuthDevice As New DevPermanent.CAuthDeviceSetting

      Public Sub New()
         Global.Tests.Define.DefinitionFilesTests.InitDefinitions()
         Validater.InitAuth_AuthUserSetting()
         ' Device authentication, under which user names and card IDs are checked.
         myAuthSetting.AuthMode.AuthType = "Device"
         ' The existing user whose name and card ID the tests collide with.
         myUsers.Add(NewUser("alice", "0123456789ABCDEF"))
         ' Card authentication with a card type set, so the ID in UserAuthData.AuthData is checked
         ' for repeats.
         myAuthDevice.DeviceAuthMethod = "CardAuth"
         myAuthDevice.CardAuthSetting.CardType = "Felica"
      End Sub

      Private Shared Function NewUser(ByVal strName As String, ByVal strCardId As String) As DevUserAuth.CUserInfo
         Dim objUser As New DevUserAuth.CUserInfo
         ' NORMAL is the flag AllValidator leaves on a newly added user, as the last test expects.
         objUser.EditFlag = CEnumDefine.EEditFlag.NORMAL
         objUser.AuthUserSetting.UserName = strName
         objUser.UserAuthData.AuthData = strCardId
         Return objUser
      End Function

      Private Function Validate(ByVal objUser As DevUserAuth.CUserInfo, ByRef strError As String) As Boolean
         ' Every check passes the same security, setting, the value 1, the shared user list, an
         ' empty department list and False. Only the user differs between calls.
         Return Utility.CUser.Validator(objUser, mySecurity, myAuthSetting, 1, myUsers, New DevUserAuth.CTrackInfoCollection, False, strError, myAuthDevice)
      End Function

      <Fact>
      Public Sub ANameAnotherUserHoldsIsRefused()
         Dim strError As String = ""
         Dim objUser As DevUserAuth.CUserInfo = NewUser("alice", "")
         Assert.False(Validate(objUser, strError))
         Assert.Equal("ValidateError_UserNameDuplicated", strError)
         ' A repeated name returns False with the duplicate key and flags the user DUPLICATE.
         Assert.Equal(CEnumDefine.EEditFlag.DUPLICATE, objUser.EditFlag)

         objUser.AuthUserSetting.UserName = "bob"
         ' After the rename the same object passes. strError, still holding the previous key, is
         ' emptied by the call.
         Assert.True(Validate(objUser, strError))
         Assert.Equal("", strError)
      End Sub

      <Fact>
      Public Sub ACardIdAnotherUserHoldsIsRefused()
         Dim strError As String = ""
         Dim objUser As DevUserAuth.CUserInfo = NewUser("bob", "0123456789ABCDEF")
         Assert.False(Validate(objUser, strError))
         Assert.Equal("Message_IcCard_Repeat_Error", strError)
         ' A repeated card ID fails with its own key. The field to point at is left in Validater's
         ' shared ErrorItem_AUTH_USER_SETTING.
         Assert.Equal(Constant.Fixed.AUTH_USER_SETTING.IcCard_ID_Input_Error, Validater.ErrorItem_AUTH_USER_SETTING)

         objUser.UserAuthData.AuthData = "FEDCBA9876543210"
         ' A card ID no other user holds passes.
         Assert.True(Validate(objUser, strError))
      End Sub

      <Fact>
      Public Sub AnEmptyNameIsRefused()
         Dim strError As String = ""
         Dim objUser As DevUserAuth.CUserInfo = NewUser("", "")
         ' An empty name fails, the field reported is UserName, and the user is flagged ERROR.
         Assert.False(Validate(objUser, strError))
         Assert.Equal(Constant.Fixed.AUTH_USER_SETTING.UserName, Validater.ErrorItem_AUTH_USER_SETTING)
         Assert.Equal(CEnumDefine.EEditFlag.ERROR, objUser.EditFlag)
      End Sub


      ''' <summary>The flags the user list leaves after an add, an edit and a delete (CUser.AllValidator against the read data).</summary>
      <Fact>
      Public Sub AddedEditedAndDeletedUsersCarryTheirFlags()
         Dim objRead As New DevUserAuth.CUserInfoCollection
         objRead.Add(NewUser("alice", "0123456789ABCDEF"))
         objRead.Add(NewUser("carol", "1111111111111111"))
         objRead.Add(NewUser("dave", "2222222222222222"))
         ' The read users pass through SettingDefaultCollection, as a load would leave them.
         Utility.CUser.SettingDefaultCollection(objRead)
         Dim objEdited As New DevUserAuth.CUserInfoCollection
         For Each objUser As DevUserAuth.CUserInfo In objRead
            ' The edited list starts from Copy() of each read user. The changes below are made on
            ' the edited entries, and the read list is what AllValidator compares against.
            objEdited.Add(objUser.Copy())
         Next
         objEdited(1).AuthUserSetting.Address = "carol@example.com"
         ' dave's deletion is marked by hand.
         objEdited(2).EditFlag = CEnumDefine.EEditFlag.DELETE
         ' bob is absent from the read list.
         objEdited.Add(NewUser("bob", "3333333333333333"))

         Utility.CUser.AllValidator(myAuthSetting, mySecurity, New DevUserAuth.CTrackInfoCollection, False, objEdited, objRead, myAuthDevice)

         ' Expected flags: unchanged alice gets REFER, carol with a new address gets CHANGE, dave
         ' stays DELETE, and bob gets NORMAL.
         Assert.Equal(CEnumDefine.EEditFlag.REFER, objEdited(0).EditFlag)
         Assert.Equal(CEnumDefine.EEditFlag.CHANGE, objEdited(1).EditFlag)
         Assert.Equal(CEnumDefine.EEditFlag.DELETE, objEdited(2).EditFlag)
         Assert.Equal(CEnumDefine.EEditFlag.NORMAL, objEdited(3).EditFlag)
      End Sub

   End Class
End Namespace
