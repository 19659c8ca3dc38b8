' Static helpers for the device user-authentication settings: state queries, validation, combo-box
' item lists and in-place data conversions. Validation runs in two stages. The general validator
' runs first, and only if it passes do the security-level checks run; these collect banned
' settings into parallel arrays and flag the object as a tracking error. The conversion helpers
' change the passed settings directly, either uppercasing the NTLM domain or rescaling the
' assigned user count when no HDD is installed.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant

Namespace Utility
Public Class CAuthSetting

#Region "Utility for AuthenticateSetting"

  Public Shared Function IsEdited(ByVal objAuthSetting As DataObjectV511s.Device.UserAuth.CAuthSetting) As Boolean
    Return objAuthSetting.IsEdited
  End Function

  Public Shared Function IsError(ByVal objAuthSetting As DataObjectV511s.Device.UserAuth.CAuthSetting) As Boolean
    Return objAuthSetting.IsError
  End Function

  ''' <summary>
  ''' Only the Cooperate simple mode counts as combined user authentication and tracking.
  ''' </summary>
  Public Shared Function IsUserAuthAndTrack(ByVal objAuthSetting As DataObjectV511s.Device.UserAuth.CAuthSetting) As Boolean
    Select Case objAuthSetting.SimpleAuthenticateMode
      Case DataObjectV511s.Device.UserAuth.CAuthSetting.EAuthModeSimple.Cooperate
        Return True
      Case Else
        Return False
    End Select
  End Function

  ''' <summary>
  ''' Returns False at the first failing stage. A general failure fills strErrorResource and leaves
  ''' the security outputs untouched. A security failure leaves strErrorResource empty and reports
  ''' through the two arrays instead.
  ''' </summary>
  Public Shared Function Validator(ByVal objAuthSetting As DataObjectV511s.Device.UserAuth.CAuthSetting, _
                                   ByVal objSecurity As DataObjectV511s.Device.AdminSetting.Permanent.CSecurity, _
                                   ByRef strErrorResource As String, _
                                   ByRef strSecurityErrorResourceList As String(), _
                                   ByRef objSecurityErrorItemList As Fixed.AUTH_SETTING()) As Boolean
    strErrorResource = ""
    If Not Define.Validater.Execute(objAuthSetting) Then
      ' The message is built from the status and format pattern that the Execute call just above
      ' left on Define.Validater.
      strErrorResource = CValidateError.ToResource(Define.Validater.ErrorStatus, Define.Validater.ErrorFormatPatternValue)
      Return False
    End If
    If Not SecurityValidator(objAuthSetting, objSecurity, strSecurityErrorResourceList, objSecurityErrorItemList) Then
      objAuthSetting.EditFlag = DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.TrackingError
      Return False
    End If

    Return True
  End Function

  ''' <summary>
  ''' Each item pairs a fixed key string with a caption looked up from resources. The other list
  ''' builders below follow the same pattern.
  ''' </summary>
  Public Shared Function GetLimitActionItemList() As ArrayList
    Dim list As New ArrayList()
    With list
      .Add(New v2.Library.Combo.CComboBoxListItem("Passing", Library.CResource.GetResource("LimitAction_Passing")))
      .Add(New v2.Library.Combo.CComboBoxListItem("NoPassing", Library.CResource.GetResource("LimitAction_NoPassing")))
    End With
    Return list
  End Function

  Public Shared Function GetAuthTypeItemList() As ArrayList
    Dim list As New ArrayList()
    With list
      .Add(New v2.Library.Combo.CComboBoxListItem("Device", Library.CResource.GetResource("AuthType_Device")))
      .Add(New v2.Library.Combo.CComboBoxListItem("Server", Library.CResource.GetResource("AuthType_Server")))
    End With
    Return list
  End Function

  Public Shared Function GetServerTypeItemList() As ArrayList
    Dim list As New ArrayList()
    With list
      .Add(New v2.Library.Combo.CComboBoxListItem("ActiveDirectory", Library.CResource.GetResource("ServerType_ActiveDirectory")))
      .Add(New v2.Library.Combo.CComboBoxListItem("Ntlm", Library.CResource.GetResource("ServerType_Ntlm")))
      .Add(New v2.Library.Combo.CComboBoxListItem("Nds", Library.CResource.GetResource("ServerType_Nds")))
    End With
    Return list
  End Function

  ''' <summary>
  ''' Applies only when the security level is high; otherwise it returns True without touching
  ''' either array. Each banned setting that is on adds one entry to both arrays at the same index,
  ''' so objErrorItem(i) and strErrorResource(i) describe the same problem. Example: user list on
  ''' and public user on give AuthMode_ListOn and AuthMode_PublicUser at indices 0 and 1.
  ''' </summary>
  Public Shared Function SecurityValidator(ByVal objAuthSetting As DataObjectV511s.Device.UserAuth.CAuthSetting, _
                                           ByVal objSecurity As DataObjectV511s.Device.AdminSetting.Permanent.CSecurity, _
                                           ByRef strErrorResource As String(), _
                                           ByRef objErrorItem As Fixed.AUTH_SETTING()) As Boolean
    If Not objSecurity.IsSerurityLevelHigh Then
      Return True
    End If
    Dim nCheckErrorCount As Integer = 0
    If objAuthSetting.CommonMode.IsNoAuthPrintOn Then
      ' ReDim Preserve grows both arrays to hold one more entry while keeping earlier ones. The
      ' first hit resizes them to a single element, which drops anything the caller passed in
      ' beyond index 0.
      ReDim Preserve objErrorItem(nCheckErrorCount)
      ReDim Preserve strErrorResource(nCheckErrorCount)
      objErrorItem(nCheckErrorCount) = Fixed.AUTH_SETTING.CommonMode_NoAuthPrintOn
      strErrorResource(nCheckErrorCount) = "Error_SecurityMode_BanNoAuthPrint"
      nCheckErrorCount += 1
    End If
    If objAuthSetting.AuthMode.IsListOn Then
      ReDim Preserve objErrorItem(nCheckErrorCount)
      ReDim Preserve strErrorResource(nCheckErrorCount)
      objErrorItem(nCheckErrorCount) = Fixed.AUTH_SETTING.AuthMode_ListOn
      strErrorResource(nCheckErrorCount) = "Error_SecurityMode_BanUserListOn"
      nCheckErrorCount += 1
    End If
    If objAuthSetting.AuthMode.IsPublicUser Then
      ReDim Preserve objErrorItem(nCheckErrorCount)
      ReDim Preserve strErrorResource(nCheckErrorCount)
      objErrorItem(nCheckErrorCount) = Fixed.AUTH_SETTING.AuthMode_PublicUser
      strErrorResource(nCheckErrorCount) = "Error_SecurityMode_BanPublicUser"
      nCheckErrorCount += 1
    End If
    ' When nothing is found, the output arrays keep whatever the caller passed.
    If nCheckErrorCount > 0 Then
      Return False
    Else
      Return True
    End If

  End Function

#End Region

#Region "Change Data Structure"

  Public Shared Sub UpdateSmbData(ByVal oAuthSetting As DataObjectV511s.Device.UserAuth.CAuthSetting)
    oAuthSetting.AuthMode.ServerSetting.NtlmDomain = CStringUtil.ConvertToUpper(oAuthSetting.AuthMode.ServerSetting.NtlmDomain)
  End Sub

  Public Shared Function IsEditedServerSetting(ByVal objServerSetting As DataObjectV511s.Device.UserAuth.Parameter.CServerSetting) As Boolean
    ' Or evaluates both sides. Either the server list being edited or the function limits being
    ' modified counts as edited.
    Return objServerSetting.AuthenticationServerInfoList.IsEdited Or _
             objServerSetting.FunctionLimit.IsModified
  End Function

  Public Shared Function IsErrorServerSetting(ByVal objServerSetting As DataObjectV511s.Device.UserAuth.Parameter.CServerSetting) As Boolean
    Return objServerSetting.AuthenticationServerInfoList.IsError
  End Function

  ''' <summary>
  ''' Returns True at the first section that differs, checking in the order common, auth, track,
  ''' user-and-track.
  ''' </summary>
  Public Shared Function DoChangeAuthSetting(ByVal objTargetAuthSetting As DataObjectV511s.Device.UserAuth.CAuthSetting, _
                                             ByVal objOriginalAuthSetting As DataObjectV511s.Device.UserAuth.CAuthSetting) As Boolean
    With objTargetAuthSetting
      If Not .CommonMode.Equals(objOriginalAuthSetting.CommonMode) Then Return True
      If Not .AuthMode.Equals(objOriginalAuthSetting.AuthMode) Then Return True
      If Not .TrackMode.Equals(objOriginalAuthSetting.TrackMode) Then Return True
      If Not .UserAndTrack.Equals(objOriginalAuthSetting.UserAndTrack) Then Return True
      ' Public-user settings are compared only when the target has public user on.
      If .AuthMode.IsPublicUser AndAlso _
         Not .PublicUserSetting.Equals(objOriginalAuthSetting.PublicUserSetting) Then Return True
    End With
    Return False
  End Function

#End Region
#Region "UserAndTrack"

  Public Shared Function GetUserAndTrackColorManageItemList() As ArrayList
    Dim list As New ArrayList()
    With list
      .Add(New v2.Library.Combo.CComboBoxListItem("Color", Library.CResource.GetResource("ColorManageColor")))
      .Add(New v2.Library.Combo.CComboBoxListItem("Black", Library.CResource.GetResource("ColorManageBlack")))
    End With
    Return list
  End Function

#End Region

#Region "AuthDevice"
  ''' <summary>
  ''' HDD未装着時にシンプル認証設定を変換する
  ''' </summary>
  Public Shared Sub UpdateAuthSettingForHdd(ByVal objAuthentication As DataObjectV511s.Device.CAuthentication, ByVal bHddInstalled As Boolean)
    If bHddInstalled Then Exit Sub
    With objAuthentication.AuthSetting
      Dim nAssignedAuthUser As Integer
      Try
        ' The parsed value serves only as a check. A non-numeric count returns without any change,
        ' including the mode overrides below.
        nAssignedAuthUser = Integer.Parse(.AuthMode.AssignedAuthUser)
      Catch ex As Exception
        Exit Sub
      End Try
      If .SimpleAuthenticateMode = DataObjectV511s.Device.UserAuth.CAuthSetting.EAuthModeSimple.Cooperate Then
        ' Divides by ten and rounds with Convert.ToInt32, which rounds a half to even. Adding 0.05
        ' first makes 445 give 45 instead of the 44 that 44.5 would round to.
        .AuthMode.AssignedAuthUser = Convert.ToInt32(Integer.Parse(.AuthMode.AssignedAuthUser) / 10 + 0.05).ToString
        ' For a capacity of 100 the scaled value is used as the count directly, kept within 1 to
        ' 99.
        If objAuthentication.AuthCapability.MaxEntry.Equals("100") Then
          If "0".Equals(.AuthMode.AssignedAuthUser) Then
            .AuthMode.AssignedAuthUser = "1"
          ElseIf "100".Equals(.AuthMode.AssignedAuthUser) Then
            .AuthMode.AssignedAuthUser = "99"
          End If
        Else
          Dim maxEntry As Integer = Integer.Parse(objAuthentication.AuthCapability.MaxEntry)
          Dim assignedAuthUser As Integer = Integer.Parse(.AuthMode.AssignedAuthUser)
          ' Otherwise the scaled value is treated as a percentage of capacity: MaxEntry 1000 with
          ' 46 gives 460.
          Dim num As Integer = CInt(maxEntry / 100 * assignedAuthUser)
          .AuthMode.AssignedAuthUser = CStr(num)
          ' The same bounds apply. 0 becomes 1, and a count equal to MaxEntry becomes MaxEntry
          ' minus 1, so a stored 1000 with MaxEntry 1000 ends as 999.
          If "0".Equals(.AuthMode.AssignedAuthUser) Then
            .AuthMode.AssignedAuthUser = "1"
          ElseIf objAuthentication.AuthCapability.MaxEntry.Equals(.AuthMode.AssignedAuthUser) Then
            .AuthMode.AssignedAuthUser = CStr(Integer.Parse(objAuthentication.AuthCapability.MaxEntry) - 1)
          End If
        End If
      End If
      ' The NG modes clear the count to 0 and RegistrationOK sets the full capacity. Cooperate
      ' keeps the rescaled value.
      Select Case .SimpleAuthenticateMode
        Case DataObjectV511s.Device.UserAuth.CAuthSetting.EAuthModeSimple.RegistrationNG _
           , DataObjectV511s.Device.UserAuth.CAuthSetting.EAuthModeSimple.TrackingNG
          .AuthMode.AssignedAuthUser = "0"
        Case DataObjectV511s.Device.UserAuth.CAuthSetting.EAuthModeSimple.RegistrationOK
          .AuthMode.AssignedAuthUser = objAuthentication.AuthCapability.MaxEntry
      End Select
    End With

  End Sub


#End Region

#Region "PowerSave"

  ''' <summary>
  ''' The first two items carry Boolean values and the third a string key, so the selected value is
  ''' not always a Boolean.
  ''' </summary>
  Public Shared Function GetEnabledPrint() As ArrayList
    Dim list As New ArrayList()
    With list
      .Add(New v2.Library.Combo.CComboBoxListItem(True, Library.CResource.GetResource("Permission")))
      .Add(New v2.Library.Combo.CComboBoxListItem(False, Library.CResource.GetResource("NonPermission")))
      .Add(New v2.Library.Combo.CComboBoxListItem("tonersave", Library.CResource.GetResource("TonerOnly")))
    End With
    Return list
  End Function

  Public Shared Function GetEnabledPrintK() As ArrayList
    Dim list As New ArrayList()
    With list
      .Add(New v2.Library.Combo.CComboBoxListItem(True, Library.CResource.GetResource("Permission")))
      .Add(New v2.Library.Combo.CComboBoxListItem(False, Library.CResource.GetResource("NonPermission")))
    End With
    Return list
  End Function

  Public Shared Function GetEnabledSend() As ArrayList
    Dim list As New ArrayList()
    With list
      .Add(New v2.Library.Combo.CComboBoxListItem(True, Library.CResource.GetResource("Permission")))
      .Add(New v2.Library.Combo.CComboBoxListItem(False, Library.CResource.GetResource("NonPermission")))
    End With
    Return list
  End Function

#End Region

End Class
End Namespace
