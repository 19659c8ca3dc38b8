Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Authentication
Imports DevUserAuth = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common

Namespace Auth
   ''' <summary>
   ''' Upper limits set in bulk and counters cleared, as the user and department lists apply the
   ''' entries of their dialogs through CResultCounterLimitSetting.
   ''' </summary>
   Public Class CounterLimitTests

      ''' <summary>
      ''' Each test gets a fresh instance, so this result object and the six controls start unset.
      ''' The constructor binds the controls to the result object, and Varidator reads them through
      ''' that binding.
      ''' </summary>
      Private ReadOnly myResult As New CResultCounterLimitSetting
      Private ReadOnly cmbTotal As New ComboBox, cmbColor As New ComboBox, cmbBw As New ComboBox
      Private ReadOnly chkTotal As New CheckBox, chkColor As New CheckBox, chkBw As New CheckBox

      Public Sub New()
         Global.Tests.Define.DefinitionFilesTests.InitDefinitions()
         Validater.InitAuth_AuthUserSetting()
         ' Definitions must be loaded and the user-setting rules initialised first, because
         ' Validater.DefAuth_AuthUserSetting is read as an argument here. Each triple is a combo
         ' box, its check box and a label, for the Total, Color and Bw limits.
         myResult.SetControls(cmbTotal, chkTotal, New Label, cmbColor, chkColor, New Label, cmbBw, chkBw, New Label, Validater.DefAuth_AuthUserSetting)
      End Sub

      Private Shared Function NewUser(ByVal blnLimitOn As Boolean, ByVal strLimit As String, ByVal strCount As String) As DevUserAuth.CUserInfo
         Dim objUser As New DevUserAuth.CUserInfo
         objUser.EditFlag = CEnumDefine.EEditFlag.Edit
         objUser.AuthUserSetting.UserName = "alice"
         objUser.AuthUserSetting.TotalPrint.IsLimitOn = blnLimitOn
         objUser.AuthUserSetting.TotalPrint.Limit = strLimit
         objUser.AuthCounter.TotalCounter = strCount
         Return objUser
      End Function

      <Fact>
      Public Sub TheLimitIsTheCounterOrTheOldLimitPlusTheValue()
         chkTotal.Checked = True
         cmbTotal.Text = "50"
         ' An empty string means the entries pass. The value the update uses is not taken from the
         ' combo box here; it is assigned by hand on the next line.
         Assert.Equal("", myResult.Varidator())
         myResult.SettingValueTotal = 50

         Dim objUser As DevUserAuth.CUserInfo = NewUser(True, "300", "120")
         myResult.CalculationMethod = CResultCounterLimitSetting.CalculationMethodType.AddCounterValue
         myResult.UpdateLimitSettingUser(objUser, New DevUserAuth.Parameter.CUserAndTrack)
         ' AddCounterValue takes the counter plus the value: 120 + 50 gives "170".
         Assert.Equal("170", objUser.AuthUserSetting.TotalPrint.Limit)
         ' A user updated this way leaves the Edit flag for None.
         Assert.Equal(CEnumDefine.EEditFlag.None, objUser.EditFlag)

         myResult.CalculationMethod = CResultCounterLimitSetting.CalculationMethodType.AddOriginalLimitValue
         myResult.UpdateLimitSettingUser(objUser, New DevUserAuth.Parameter.CUserAndTrack)
         ' AddOriginalLimitValue adds the value to the current limit, which the previous call left
         ' at 170: 170 + 50 gives "220".
         Assert.Equal("220", objUser.AuthUserSetting.TotalPrint.Limit)
      End Sub

      <Fact>
      Public Sub ALimitThatIsOffIsSwitchedOnOnlyWhenAsked()
         myResult.SettingValueTotal = 10
         Dim objUser As DevUserAuth.CUserInfo = NewUser(False, "0", "5")
         myResult.UpdateLimitSettingUser(objUser, New DevUserAuth.Parameter.CUserAndTrack)
         ' SettingOffToOn is still unset, so a user whose limit is off is left as it was: the
         ' limit stays off and EditFlag keeps Edit.
         Assert.False(objUser.AuthUserSetting.TotalPrint.IsLimitOn)
         Assert.Equal(CEnumDefine.EEditFlag.Edit, objUser.EditFlag)

         myResult.SettingOffToOn = True
         myResult.UpdateLimitSettingUser(objUser, New DevUserAuth.Parameter.CUserAndTrack)
         Assert.True(objUser.AuthUserSetting.TotalPrint.IsLimitOn)
         ' The limit is switched on and set to the counter 5 plus 10. That is what the calculation
         ' method of a fresh instance gives here, since the old limit plus 10 would be 10.
         Assert.Equal("15", objUser.AuthUserSetting.TotalPrint.Limit)
      End Sub

      <Fact>
      Public Sub AValueOutOfRangeOrNothingTickedIsRefused()
         ' Nothing is ticked yet in this fresh instance, so the message key for an empty selection
         ' comes back.
         Assert.Equal("Message_NoChecked", myResult.Varidator())
         chkTotal.Checked = True
         cmbTotal.Text = "0"
         ' Zero is refused with the over-limit key rather than being taken as an empty entry.
         Assert.Equal("Message_Limit_Over", myResult.Varidator())
         cmbTotal.Text = "-3"
         ' A negative entry gets its own key rather than the range one.
         Assert.Equal("Message_CannotInputMinus", myResult.Varidator())
      End Sub

      <Fact>
      Public Sub CountersOfRegisteredUsersAreMarkedForClearing()
         Dim objUser As DevUserAuth.CUserInfo = NewUser(True, "300", "120")
         Dim objNew As DevUserAuth.CUserInfo = NewUser(True, "300", "0")
         objNew.EditFlag = CEnumDefine.EEditFlag.Add
         myResult.UpdateCounterClearSettingUser(objUser)
         myResult.UpdateCounterClearSettingUser(objNew)
         ' Only the user not flagged Add is marked for clearing, and its flag drops to None. The
         ' user flagged Add stays unmarked.
         Assert.True(objUser.IsExecuteCounterClear)
         Assert.Equal(CEnumDefine.EEditFlag.None, objUser.EditFlag)
         Assert.False(objNew.IsExecuteCounterClear)
      End Sub

   End Class
End Namespace
