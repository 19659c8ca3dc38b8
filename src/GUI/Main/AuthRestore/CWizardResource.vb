' Maps device authentication and option settings to display strings. Most members turn an enum
' value, a string token or a Boolean into a resource key and return what CResource.GetResource
' gives for that key. All members are Shared and keep no state, so they can be called in any order
' from any screen that holds the settings objects. String tokens that no branch recognises usually
' come back as an empty string rather than an error, while Boolean inputs always pick one of two
' texts. IsSupportSipFax and IsSupportIPAddressFax differ from the rest: they walk a
' CDeviceAdminSetting graph and turn any exception into False.
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility
Imports DRADEVIO.bt.psa.v4.DataObjectV23s.Device.Contacts
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Namespace GUI.Main.AuthRestore
''' <summary>
''' Nothing here is instance data, so there is no need to create a CWizardResource; callers use the
''' class name directly.
''' </summary>
Public Class CWizardResource

#Region "Get Function"
    ''' <summary>
    ''' <br>Note     : Get Auth Mode Display Expression</br>
    ''' <br>Date        : 2010.01.26</br>
    ''' </summary>
    ''' <param name="objAuthSetting"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetAuthModeDisplayExpression(ByVal objAuthSetting As DataObjectV511s.Device.UserAuth.CAuthSetting) As String
        ' No Nothing check is made, so a missing objAuthSetting throws NullReferenceException on
        ' this read instead of returning a text.
        Select Case objAuthSetting.SimpleAuthenticateMode
            Case DataObjectV511s.Device.UserAuth.CAuthSetting.EAuthModeSimple.None
                Return CResource.GetResource("AuthModeSimple_None", "", "")
            Case DataObjectV511s.Device.UserAuth.CAuthSetting.EAuthModeSimple.TrackingAccount
                Return CResource.GetResource("AuthModeSimple_TrackAccount", "", "")
            Case DataObjectV511s.Device.UserAuth.CAuthSetting.EAuthModeSimple.TrackingPasswordOnly
                Return CResource.GetResource("AuthModeSimple_TrackPasswordOnly", "", "")
            Case DataObjectV511s.Device.UserAuth.CAuthSetting.EAuthModeSimple.UserAuthentication
                Return CResource.GetResource("AuthModeSimple_UserAuth", "", "")
            Case DataObjectV511s.Device.UserAuth.CAuthSetting.EAuthModeSimple.UserTrackingAccount
                Return CResource.GetResource("AuthModeSimple_UserAuthAndTrack", "", "")
            ' ActiveDirectory is listed on its own but yields the same empty string as an unknown
            ' mode, so no label is shown for it.
            Case DataObjectV511s.Device.UserAuth.CAuthSetting.EAuthModeSimple.ActiveDirectory
                Return ""
            Case Else
                Return ""
        End Select
    End Function
    ''' <summary>
    ''' <br>Note        : Get User Counter</br>
    ''' <br>Date        : 2010.01.26</br>
    ''' </summary>
    ''' <param name="objAuthentication"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetUSerCounter(ByVal objAuthentication As DataObjectV511s.Device.CAuthentication) As String
        ' The text puts the user maximum first and the track maximum second, both read from the
        ' same authentication object; for example user 1000 and track 500 give "1000 / 500".
        Dim trackMax As Integer = CTrack.GetMaxCount(objAuthentication)
        Return CUser.GetMaxCount(objAuthentication).ToString() + " / " + trackMax.ToString()
    End Function
    ''' <summary>
    ''' <br>Note        : Get Limit Action</br>
    ''' <br>Date        : 2010.01.26</br>
    ''' </summary>
    ''' <param name="strLimitAction"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetLimitAction(ByVal strLimitAction As String) As String
        ' Only the exact tokens "Passing" and "NoPassing" get a label; Nothing or any other value
        ' falls to the empty string.
        Select Case strLimitAction
            Case "Passing"
                Return CResource.GetResource("LimitAction_Passing", "", "")
            Case "NoPassing"
                Return CResource.GetResource("LimitAction_NoPassing", "", "")
            Case Else
                Return ""
        End Select
    End Function
    ''' <summary>
    ''' <br>Note        : Get With User Authentication</br>
    ''' <br>Date        : 2010.01.26</br>
    ''' </summary>
    ''' <param name="blnWithUserAuthentication"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetWithUserAuthentication(ByVal blnWithUserAuthentication As Boolean) As String
        ' A Boolean input can never reach an empty result, because both branches return a resource
        ' text.
        If blnWithUserAuthentication = True Then
            Return CResource.GetResource("ConnectEnabled", "", "")
        Else
            Return CResource.GetResource("ConnectDisabled", "", "")
        End If
    End Function
    ''' <summary>
    ''' <br>Note        : Get Log out display Setting</br>
    ''' <br>Date        : 2010.01.26</br>
    ''' </summary>
    ''' <param name="blnLogoutDisplaySetting"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetLogoutDisplaySetting(ByVal blnLogoutDisplaySetting As Boolean) As String
        ' The logout display flag is shown with the Anonymous yes/no texts, so changing those
        ' resource entries also changes this label.
        If blnLogoutDisplaySetting = True Then
            Return CResource.GetResource("Anonymous_YES", "", "")
        Else
            Return CResource.GetResource("Anonymous_NO", "", "")
        End If
    End Function
    ''' <summary>
    ''' <br>Note        : Get Send SendAddress Limit</br>
    ''' <br>Date        : 2010.01.26</br>
    ''' </summary>
    ''' <param name="blnSendAddressLimit"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetSendAddressLimit(ByVal blnSendAddressLimit As Boolean) As String
        ' The flag alone decides the message; no address count or list is part of the result.
        If blnSendAddressLimit = True Then
            Return CResource.GetResource("LimitsMessage", "", "")
        Else
            Return CResource.GetResource("NotLimitsMessage", "", "")
        End If
    End Function
    ''' <summary>
    ''' <br>Note        : Get Enable Disable State</br>
    ''' <br>Date        : 2010.01.26</br>
    ''' </summary>
    ''' <param name="blnState"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetEnableDisable(ByVal blnState As Boolean) As String
        ' GetPublicBoxLimit uses the same Enabled and Disabled keys, so both functions show
        ' identical wording for on and off.
        If blnState = True Then
            Return CResource.GetResource("Enabled", "", "")
        Else
            Return CResource.GetResource("Disabled", "", "")
        End If
    End Function
    ''' <summary>
    ''' <br>Note        : Get Installed</br>
    ''' <br>Date        : 2010.01.26</br>
    ''' </summary>
    ''' <param name="strState"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function IsInstaled(ByVal strState As String) As String
        ' Both sides are upper-cased before comparing to Boolean.TrueString, so "true", "True" and
        ' "TRUE" all count as installed. "False", an empty string or any other text counts as not
        ' installed, and a Nothing strState throws from ToUpper.
        If strState.ToUpper().Equals(Boolean.TrueString.ToUpper()) = True Then
            Return CResource.GetResource("Message_DeviceOption_Installed", "", "")
        Else
            Return CResource.GetResource("Message_DeviceOption_NotInstalled", "", "")
        End If
    End Function

    ''' <summary>
    ''' <br>Note        : Get Installed</br>
    ''' <br>Date        : 2010.01.26</br>
    ''' </summary>
    ''' <param name="blnState"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function IsInstaled(ByVal blnState As Boolean) As String
        ' Boolean overload returning the same two texts as the string overload, for callers that
        ' already hold a parsed flag.
        If blnState = True Then
            Return CResource.GetResource("Message_DeviceOption_Installed", "", "")
        Else
            Return CResource.GetResource("Message_DeviceOption_NotInstalled", "", "")
        End If
    End Function
    ''' <summary>
    ''' <br>Note        : Get Auth Type</br>
    ''' <br>Date        : 2010.01.26</br>
    ''' </summary>
    ''' <param name="strAuthType"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetAuthType(ByVal strAuthType As String) As String
        ' "Device" and "Server" are the only known types; GetADTicketTime tests the same "Server"
        ' token to decide whether to show its data.
        Select Case strAuthType
            Case "Device"
                Return CResource.GetResource("AuthType_Device", "", "")
            Case "Server"
                Return CResource.GetResource("AuthType_Server", "", "")
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' SIP Faxサポート条件確認
    ''' </summary>
    ''' <param name="objDeviceAdminSetting">管理情報</param>
    ''' <returns>
    ''' SIP FaxをサポートしていればTrueを返す。
    ''' </returns>
    ''' <remarks>
    ''' <br>Update Note: 2011/06/08</br>
    ''' <br>・Fax取込可能かを判断をしたうえで追加</br>
    ''' </remarks>
    Public Shared Function IsSupportSipFax(ByVal objDeviceAdminSetting As DataObjectV511s.Device.CDeviceAdminSetting) As Boolean
        ' Any exception thrown while reading the property chain, for example a Nothing link such
        ' as DeviceDetailInfo or NetworkFaxSetting, is caught below and reported as False. Callers
        ' therefore cannot tell missing data from an unsupported device.
        Try
            With objDeviceAdminSetting
                ' Fax capability holds when the device reports fax support, or when prefix/suffix
                ' connection is on together with an installed HDD. OrElse and AndAlso
                ' short-circuit, so the HDD flag is read only if IsSupportFax is False and
                ' IsPrefixSuffix is True.
                If (.DeviceDetailInfo.SupportFunction.IsSupportFax OrElse _
                    (.DeviceDetailInfo.SystemConnection.IsPrefixSuffix AndAlso .DeviceDetailInfo.LoadingOption.Hdd.IsInstalled)) Then

                    ' SIP fax further needs the SIP adapter flag and a TypeInfo of exactly
                    ' "SipFax"; for example fax supported, adapter supported and TypeInfo
                    ' "IPAddressFax" gives False.
                    If .DeviceDetailInfo.SupportFunction.IsSupportSipAdapter Then
                        If .PermanentSetting.NetworkFaxPermanentInf.NetworkFaxSetting.TypeInfo = "SipFax" Then
                            Return True
                        Else
                            Return False
                        End If
                    Else
                        Return False
                    End If
                Else
                    Return False
                End If
            End With
        Catch ex As Exception
            Return False

        End Try
    End Function
    ''' <summary>
    ''' Uses the same fax-capability gate as IsSupportSipFax but no SIP adapter check, and needs
    ''' TypeInfo "IPAddressFax". Since TypeInfo cannot equal both tokens, this and IsSupportSipFax
    ''' are never both True for the same settings.
    ''' </summary>
    Public Shared Function IsSupportIPAddressFax(ByVal objDeviceAdminSetting As DataObjectV511s.Device.CDeviceAdminSetting) As Boolean
        Try
            With objDeviceAdminSetting
                If (.DeviceDetailInfo.SupportFunction.IsSupportFax OrElse _
                    (.DeviceDetailInfo.SystemConnection.IsPrefixSuffix AndAlso .DeviceDetailInfo.LoadingOption.Hdd.IsInstalled)) Then

                    If .PermanentSetting.NetworkFaxPermanentInf.NetworkFaxSetting.TypeInfo = "IPAddressFax" Then
                        Return True
                    Else
                        Return False
                    End If
                Else
                    Return False
                End If
            End With
        Catch ex As Exception
            ' As in IsSupportSipFax, any failure reading the settings is treated as no support.
            Return False

        End Try
    End Function
    ''' <summary>
    ''' <br>Note        : Get Authentication Method</br>
    ''' <br>Date        : 2010.01.26</br>
    ''' </summary>
    ''' <param name="strDeviceAuthMethod"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetAuthMethod(ByVal strDeviceAuthMethod As String) As String
        ' "BiometricAuth" and "CardAuth" are also the two methods that GetAuthMethod_Type expands
        ' into a sub-type label; "None" has no sub-type.
        Select Case strDeviceAuthMethod
            Case "None"
                Return CResource.GetResource("DeviceAuthMethod_None", "", "")
            Case "BiometricAuth"
                Return CResource.GetResource("DeviceAuthMethod_BiometricAuth", "", "")
            Case "CardAuth"
                Return CResource.GetResource("DeviceAuthMethod_CardAuth", "", "")
            Case Else
                Return ""
        End Select
    End Function
    ''' <summary>
    ''' <br>Note        : Get Public Box Limit</br>
    ''' <br>Date        : 2010.01.26</br>
    ''' </summary>
    ''' <param name="isLimitOn"></param>
    ''' <param name="strLimit"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetPublicBoxLimit(ByVal isLimitOn As Boolean, ByVal strLimit As String) As String
        ' The limit text is appended as given after a colon, so limit on with strLimit "100" gives
        ' the Enabled text followed by ":100"; when off, strLimit is ignored.
        If isLimitOn = True Then
            Return CResource.GetResource("Enabled", "", "") + ":" + strLimit
        Else
            Return CResource.GetResource("Disabled", "", "")
        End If
    End Function
    ''' <summary>
    ''' <br>Note        : Get Auth Method Type</br>
    ''' <br>Date        : 2010.01.26</br>
    ''' </summary>
    ''' <param name="AuthDeviceSetting"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetAuthMethod_Type(ByVal AuthDeviceSetting As DataObjectV511s.Device.AdminSetting.Permanent.CAuthDeviceSetting) As String
        ' Two-level lookup in which DeviceAuthMethod decides which sub-setting is read:
        ' BiometricAuthSetting is touched only for "BiometricAuth" and CardAuthSetting only for
        ' "CardAuth". For example "CardAuth" with CardActionSetting "CardWithPassword" yields the
        ' card-with-password text.
        With AuthDeviceSetting
            Select Case .DeviceAuthMethod
                Case "BiometricAuth"
                    Select Case .BiometricAuthSetting.BioActionSetting
                        Case "OneOnMulti"
                            Return CResource.GetResource("Message_DeviceOption_BiometricAuth_OneOnMulti", "", "")
                        Case "OneOnOne"
                            Return CResource.GetResource("Message_DeviceOption_BiometricAuth_OneOnOne", "", "")
                        Case Else
                            Return ""
                    End Select
                Case "CardAuth"
                    Select Case .CardAuthSetting.CardActionSetting
                        Case "CardOnly"
                            Return CResource.GetResource("Message_DeviceOption_CardAuth_Type_CardOnly", "", "")
                        Case "CardWithPassword"
                            Return CResource.GetResource("Message_DeviceOption_CardAuth_Type_CardWithPassword", "", "")
                        Case Else
                            Return ""
                    End Select
            End Select
        End With
        ' Reached only when DeviceAuthMethod matches neither case, since each inner Select returns
        ' on every path.
        Return ""
    End Function

    ''' <summary>
    ''' <br>Note        : Get Hold Printer</br>
    ''' <br>Date        : 2010.01.26</br>
    ''' </summary>
    ''' <param name="strPrinterJobStoreMode"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetHoldPrinter(ByVal strPrinterJobStoreMode As String) As String
        ' Only the exact value "On" shows the on text; Nothing, an empty string or any other value
        ' shows off, so this never returns an empty string.
        If strPrinterJobStoreMode = "On" Then
            Return CResource.GetResource("ListColumn_SettingOn", "", "")
        Else
            Return CResource.GetResource("ListColumn_SettingOff", "", "")
        End If
    End Function
    ''' <summary>
    ''' <br>Note        : Get AD Ticket Time</br>
    ''' <br>Date        : 2010.01.26</br>
    ''' </summary>
    ''' <param name="strAuthMode"></param>
    ''' <param name="strData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetADTicketTime(ByVal strAuthMode As String, ByVal strData As String) As String
        ' strData is passed through unchanged only in "Server" mode; in any other mode it is
        ' ignored and the no-setting text is shown.
        If strAuthMode = "Server" Then
            Return strData
        Else
            Return CResource.GetResource("No_Setting", "", "")
        End If
    End Function
    ''' <summary>
    ''' <br>Note        : Get Permission</br>
    ''' <br>Date        : 2010.01.26</br>
    ''' </summary>
    ''' <param name="blnPUEnable"></param>
    ''' <param name="blnLogin"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetPermission(ByVal blnPUEnable As Boolean, ByVal blnLogin As Boolean) As String
        ' There are three outcomes. Not enabled gives NonPermission whatever blnLogin is, enabled
        ' with login gives AfterThePermittingLogin, and enabled without login gives Permission.
        If blnPUEnable = True Then
            If blnLogin = True Then
                Return CResource.GetResource("AfterThePermittingLogin", "", "")
            Else
                Return CResource.GetResource("Permission", "", "")
            End If
        Else
            Return CResource.GetResource("NonPermission", "", "")
        End If
    End Function
    ''' <summary>
    ''' <br>Note        : Get Color Manage</br>
    ''' <br>Date        : 2010.01.26</br>
    ''' </summary>
    ''' <param name="strColorManage"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetColorManage(ByVal strColorManage As String) As String
        ' Unrecognised values, including Nothing, give an empty string rather than a default
        ' colour label.
        Select Case strColorManage
            Case "Black"
                Return CResource.GetResource("ColorManageBlack", "", "")
            Case "Color"
                Return CResource.GetResource("ColorManageColor", "", "")
            Case Else
                Return ""
        End Select
    End Function
#End Region

End Class
End Namespace
