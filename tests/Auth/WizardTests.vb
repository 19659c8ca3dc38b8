Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Main
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DevUserAuth = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common

Namespace Auth
   ''' <summary>
   ''' The change-authentication-mode wizard's user assignment page: the entries given to users
   ''' leave room for the users and departments already registered.
   ''' </summary>
   Public Class WizardTests

      ''' <summary>
      ''' Builds a device whose authentication allows 100 entries in all and holds intUsers users
      ''' and intTracks departments, each marked EditFlag None, with the assigned user share
      ''' starting at strAssigned; the wizard setting gets this device and nothing else.
      ''' </summary>
      Private Shared Function NewSetting(ByVal intUsers As Integer, ByVal intTracks As Integer, ByVal strAssigned As String) As ChangeAuthMode.CWizardSetting
         Dim objDevice As New CDevice
         With objDevice.DeviceData.Authentication
            .AuthCapability.MaxEntry = "100"
            .AuthSetting.AuthMode.AssignedAuthUser = strAssigned
            For i As Integer = 1 To intUsers
               Dim objUser As New DevUserAuth.CUserInfo
               objUser.EditFlag = CEnumDefine.EEditFlag.None
               .UserCollection.Add(objUser)
            Next
            For i As Integer = 1 To intTracks
               Dim objTrack As New DevUserAuth.CTrackInfo
               objTrack.EditFlag = CEnumDefine.EEditFlag.None
               .TrackCollection.Add(objTrack)
            Next
         End With
         Dim objSetting As New ChangeAuthMode.CWizardSetting(Nothing)
         objSetting.Device = objDevice
         Return objSetting
      End Function

      ''' <summary>
      ''' Runs the user assignment page's Next step on the setting and returns the share it leaves
      ''' on that same device; the panel is disposed first, but the value survives on the setting,
      ''' and a refused Next fails the test here instead of returning the old share.
      ''' </summary>
      Private Shared Function AssignedAfterNext(ByVal objSetting As ChangeAuthMode.CWizardSetting) As String
         Using objPanel As New ChangeAuthMode.ChangeAuthModeUserAssignPanel()
            objPanel.WizardSetting = objSetting
            Assert.True(objPanel.DoNext("title"))
         End Using
         Return objSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.AssignedAuthUser
      End Function

      <Fact>
      Public Sub TheShareCoversTheRegisteredUsersAndLeavesRoomForTheDepartments()
         ' With 10 users, 5 departments and 100 entries, a share of 0 is expected to rise to the
         ' 10 users already registered.
         Assert.Equal("10", AssignedAfterNext(NewSetting(10, 5, "0")))
         ' A share of 100 leaves no room for the 5 departments, so it is expected to come down to
         ' 100 - 5 = 95.
         Assert.Equal("95", AssignedAfterNext(NewSetting(10, 5, "100")))
      End Sub

   End Class
End Namespace
