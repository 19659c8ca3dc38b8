' Shared helpers link a mail-receive SMTP settings panel (MfpMailReseiveSmtpSetting) to generic
' admin-setting code that only knows a Control and a CConst.TypeAdminSetting key. Each method
' first casts the passed Control to the panel type through GetControlType and then switches on the
' key to reach the matching child control. From that child it reads the entered value or shown
' text, returns the child, makes it visible, or initialises it. GetDefaultData reads the same keys
' from a CDeviceAdminSetting object instead of the panel, and GUIToObject hands write-back to the
' panel itself. The class holds no state, so the caller must pass the same panel instance to every
' call.
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device
Imports DRADEVIO.bt.psa.v4.Plugin
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility

Namespace GUI.MdiChild.AdminSetting.Common.Process.Network
    ''' <summary>
    ''' Every member is Shared and there are no fields, so calls never affect each other except
    ''' through the panel and setting objects passed in.
    ''' </summary>
    Public Class CMailReseiveSmtpSetting

        ''' <summary>
        ''' CType throws InvalidCastException when objControl is some other control type. A Nothing
        ''' argument comes back as Nothing, so the caller's With block then fails on its first
        ''' member access.
        ''' </summary>
        Private Shared Function GetControlType(ByVal objControl As System.Windows.Forms.Control) As GUI.MdiChild.AdminSetting.Network.MfpMailReseiveSmtpSetting

            Return CType(objControl, GUI.MdiChild.AdminSetting.Network.MfpMailReseiveSmtpSetting)

        End Function

        ''' <summary>
        ''' Returns the raw value of the child chosen by enmType, through GetValue, as opposed to
        ''' the shown text that GetDisplayValue returns. It handles the same fifteen keys as
        ''' GetDefaultData, so a panel value and an original device value can be fetched per key
        ''' with one loop. For example, ctlMlRcvSmtpPortNo gives
        ''' panel.ctlMlRcvSmtpPortNo.GetValue().
        ''' </summary>
        Public Shared Function GetDisplayData(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As String
            Dim strDisplayData As String = ""

            With GetControlType(objControl)

                ' There is no Case Else, so a key outside these fifteen leaves the result at its
                ' initial empty string instead of raising an error.
                Select Case enmType
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpEnable
                        strDisplayData = .ctlMlRcvSmtpEnable.GetValue()
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpSslType
                        strDisplayData = .ctlMlRcvSmtpSslType.GetValue()
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpPortNo
                        strDisplayData = .ctlMlRcvSmtpPortNo.GetValue()
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpSslPortNo
                        strDisplayData = .ctlMlRcvSmtpSslPortNo.GetValue()
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpAuthType
                        strDisplayData = .ctlMlRcvSmtpAuthType.GetValue()
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpTimeOut
                        strDisplayData = .ctlMlRcvSmtpTimeOut.GetValue()
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpLoginUse
                        strDisplayData = .ctlMlRcvSmtpLoginUse.GetValue()
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpPlainUse
                        strDisplayData = .ctlMlRcvSmtpPlainUse.GetValue()
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpCramMd5Use
                        strDisplayData = .ctlMlRcvSmtpCramMd5Use.GetValue()
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpDigestMd5Use
                        strDisplayData = .ctlMlRcvSmtpDigestMd5Use.GetValue()
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpAuthSetting
                        strDisplayData = .ctlMlRcvSmtpAuthSetting.GetValue()
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpDomainFilterAdmission
                        strDisplayData = .ctlMlRcvSmtpDomainFilterAdmission.GetValue()
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpDomainFilterRejection
                        strDisplayData = .ctlMlRcvSmtpDomainFilterRejection.GetValue()
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpDsnResult
                        strDisplayData = .ctlMlRcvSmtpDsnResult.GetValue()
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpMaxConnectCount
                        strDisplayData = .ctlMlRcvSmtpMaxConnectCount.GetValue()

                End Select

            End With

            ' Reached for every key, matched or not, so callers cannot tell an unmatched key from
            ' a child whose value is empty.
            Return strDisplayData

        End Function

        ''' <summary>
        ''' Mirrors GetDisplayData case for case but calls GetText, so it yields what the child
        ''' displays rather than its stored value. For a use or not-use child the two can differ,
        ''' because InitControl gives those children message texts for their two states.
        ''' </summary>
        Public Shared Function GetDisplayValue(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As String
            Dim strDisplayValue As String = ""

            With GetControlType(objControl)

                ' Unmatched keys fall through the Select and return the empty string set above.
                Select Case enmType
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpEnable
                        strDisplayValue = .ctlMlRcvSmtpEnable.GetText()
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpSslType
                        strDisplayValue = .ctlMlRcvSmtpSslType.GetText()
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpPortNo
                        strDisplayValue = .ctlMlRcvSmtpPortNo.GetText()
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpSslPortNo
                        strDisplayValue = .ctlMlRcvSmtpSslPortNo.GetText()
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpAuthType
                        strDisplayValue = .ctlMlRcvSmtpAuthType.GetText()
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpTimeOut
                        strDisplayValue = .ctlMlRcvSmtpTimeOut.GetText()
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpLoginUse
                        strDisplayValue = .ctlMlRcvSmtpLoginUse.GetText()
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpPlainUse
                        strDisplayValue = .ctlMlRcvSmtpPlainUse.GetText()
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpCramMd5Use
                        strDisplayValue = .ctlMlRcvSmtpCramMd5Use.GetText()
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpDigestMd5Use
                        strDisplayValue = .ctlMlRcvSmtpDigestMd5Use.GetText()
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpAuthSetting
                        strDisplayValue = .ctlMlRcvSmtpAuthSetting.GetText()
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpDomainFilterAdmission
                        strDisplayValue = .ctlMlRcvSmtpDomainFilterAdmission.GetText()
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpDomainFilterRejection
                        strDisplayValue = .ctlMlRcvSmtpDomainFilterRejection.GetText()
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpDsnResult
                        strDisplayValue = .ctlMlRcvSmtpDsnResult.GetText()
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpMaxConnectCount
                        strDisplayValue = .ctlMlRcvSmtpMaxConnectCount.GetText()

                End Select

            End With

            Return strDisplayValue

        End Function

        ''' <summary>
        ''' Returns the child control itself, typed as Control, so callers can act on it
        ''' generically, for instance to focus or inspect it. Unlike the string getters, an unknown
        ''' key returns Nothing, so callers must check for Nothing before using the result.
        ''' </summary>
        Public Shared Function GetControl(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As System.Windows.Forms.Control
            With GetControlType(objControl)
                Select Case enmType
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpEnable
                        Return .ctlMlRcvSmtpEnable
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpSslType
                        Return .ctlMlRcvSmtpSslType
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpPortNo
                        Return .ctlMlRcvSmtpPortNo
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpSslPortNo
                        Return .ctlMlRcvSmtpSslPortNo
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpAuthType
                        Return .ctlMlRcvSmtpAuthType
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpTimeOut
                        Return .ctlMlRcvSmtpTimeOut
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpLoginUse
                        Return .ctlMlRcvSmtpLoginUse
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpPlainUse
                        Return .ctlMlRcvSmtpPlainUse
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpCramMd5Use
                        Return .ctlMlRcvSmtpCramMd5Use
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpDigestMd5Use
                        Return .ctlMlRcvSmtpDigestMd5Use
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpAuthSetting
                        Return .ctlMlRcvSmtpAuthSetting
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpDomainFilterAdmission
                        Return .ctlMlRcvSmtpDomainFilterAdmission
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpDomainFilterRejection
                        Return .ctlMlRcvSmtpDomainFilterRejection
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpDsnResult
                        Return .ctlMlRcvSmtpDsnResult
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpMaxConnectCount
                        Return .ctlMlRcvSmtpMaxConnectCount

                    ' This branch is the only route that returns Nothing here; each listed key
                    ' returns a child of the panel.
                    Case Else
                        Return Nothing
                End Select
            End With
        End Function

        ''' <summary>
        ''' Gives the string form of the setting stored in the original device object for the given
        ''' key, with no panel value involved. The exceptions are the authentication-setting and two
        ''' domain-filter cases, which ask the panel's list control to build the string. objControl
        ''' is therefore only cast, and so only has to be the panel, for those three keys. An
        ''' unmatched key returns the empty string.
        ''' </summary>
        Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As CDeviceAdminSetting,
                                                ByVal enmType As CConst.TypeAdminSetting,
                                                ByVal objControl As System.Windows.Forms.Control) As String
            Dim objMailReceiveSmtp As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CMailReceiveSmtp

            Dim strResult As String = ""

            ' The setting object and its NetworkSetting must be non-null, because this dereference
            ' runs before any key is checked.
            objMailReceiveSmtp = objOriginalDeviceAdminSetting.NetworkSetting.MailReceiveSmtp

            Select Case enmType

                Case CConst.TypeAdminSetting.ctlMlRcvSmtpEnable
                    ' ToString gives the string form of the flag. The four method flags and
                    ' DsnResult below are converted the same way, so their strings follow the same
                    ' format as this one.
                    strResult = objMailReceiveSmtp.IsEnable.ToString()

                Case CConst.TypeAdminSetting.ctlMlRcvSmtpSslType
                    ' These scalar properties are assigned straight to the String result and rely
                    ' on VB's implicit conversion, with no formatting applied here.
                    strResult = objMailReceiveSmtp.SslType

                Case CConst.TypeAdminSetting.ctlMlRcvSmtpPortNo
                    strResult = objMailReceiveSmtp.PortNo

                Case CConst.TypeAdminSetting.ctlMlRcvSmtpSslPortNo
                    strResult = objMailReceiveSmtp.SslPortNo

                Case CConst.TypeAdminSetting.ctlMlRcvSmtpAuthType
                    ' The authentication type sits one level down, under
                    ' MailReceiveSmtpAuthentication, unlike the properties above that come
                    ' straight from objMailReceiveSmtp.
                    strResult = objMailReceiveSmtp.MailReceiveSmtpAuthentication.AuthenticationType

                Case CConst.TypeAdminSetting.ctlMlRcvSmtpTimeOut
                    strResult = objMailReceiveSmtp.TimeOut

                Case CConst.TypeAdminSetting.ctlMlRcvSmtpLoginUse
                    strResult = objMailReceiveSmtp.MailReceiveSmtpAuthentication.AuthenticationMethod.IsLoginUse.ToString()

                Case CConst.TypeAdminSetting.ctlMlRcvSmtpPlainUse
                    strResult = objMailReceiveSmtp.MailReceiveSmtpAuthentication.AuthenticationMethod.IsPlainUse.ToString()

                Case CConst.TypeAdminSetting.ctlMlRcvSmtpCramMd5Use
                    strResult = objMailReceiveSmtp.MailReceiveSmtpAuthentication.AuthenticationMethod.IsCramMd5Use.ToString()

                Case CConst.TypeAdminSetting.ctlMlRcvSmtpDigestMd5Use
                    strResult = objMailReceiveSmtp.MailReceiveSmtpAuthentication.AuthenticationMethod.IsDigestMd5Use.ToString()

                Case CConst.TypeAdminSetting.ctlMlRcvSmtpAuthSetting
                    ' The whole authentication object is passed to the panel's list control, which
                    ' turns it into a single string. That keeps the string's layout defined by the
                    ' control instead of by this method.
                    strResult = GetControlType(objControl).ctlMlRcvSmtpAuthSetting.CreateValueList(objMailReceiveSmtp.MailReceiveSmtpAuthentication)

                Case CConst.TypeAdminSetting.ctlMlRcvSmtpDomainFilterAdmission
                    ' The admission and rejection cases differ only in which domain list of
                    ' DomainFilter they pass and which list control formats it.
                    strResult = GetControlType(objControl).ctlMlRcvSmtpDomainFilterAdmission.CreateValueList(objMailReceiveSmtp.DomainFilter.AdmissionDomain)

                Case CConst.TypeAdminSetting.ctlMlRcvSmtpDomainFilterRejection
                    strResult = GetControlType(objControl).ctlMlRcvSmtpDomainFilterRejection.CreateValueList(objMailReceiveSmtp.DomainFilter.RejectionDomain)

                Case CConst.TypeAdminSetting.ctlMlRcvSmtpDsnResult
                    strResult = objMailReceiveSmtp.IsDsnResult.ToString()

                Case CConst.TypeAdminSetting.ctlMlRcvSmtpMaxConnectCount
                    strResult = objMailReceiveSmtp.MaxConnectCount

            End Select

            objMailReceiveSmtp = Nothing

            Return strResult
        End Function

        ''' <summary>
        ''' Only ever sets Visible to True: it never hides a child and leaves the other children
        ''' untouched. Showing one setting alone therefore depends on the others being hidden by
        ''' some other step. An unmatched key does nothing.
        ''' </summary>
        Public Shared Sub VisibleTargetPanel(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting)
            With GetControlType(objControl)
                Select Case enmType
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpEnable
                        .ctlMlRcvSmtpEnable.Visible = True

                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpSslType
                        .ctlMlRcvSmtpSslType.Visible = True

                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpPortNo
                        .ctlMlRcvSmtpPortNo.Visible = True

                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpSslPortNo
                        .ctlMlRcvSmtpSslPortNo.Visible = True

                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpAuthType
                        .ctlMlRcvSmtpAuthType.Visible = True

                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpTimeOut
                        .ctlMlRcvSmtpTimeOut.Visible = True

                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpLoginUse
                        .ctlMlRcvSmtpLoginUse.Visible = True

                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpPlainUse
                        .ctlMlRcvSmtpPlainUse.Visible = True

                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpCramMd5Use
                        .ctlMlRcvSmtpCramMd5Use.Visible = True

                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpDigestMd5Use
                        .ctlMlRcvSmtpDigestMd5Use.Visible = True

                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpAuthSetting
                        .ctlMlRcvSmtpAuthSetting.Visible = True

                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpDomainFilterAdmission
                        .ctlMlRcvSmtpDomainFilterAdmission.Visible = True

                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpDomainFilterRejection
                        .ctlMlRcvSmtpDomainFilterRejection.Visible = True

                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpDsnResult
                        .ctlMlRcvSmtpDsnResult.Visible = True

                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpMaxConnectCount
                        .ctlMlRcvSmtpMaxConnectCount.Visible = True

                End Select
            End With
        End Sub

        ''' <summary>
        ''' All mapping from the panel back to the setting object is left to the panel's own
        ''' GUIToObject. This wrapper only performs the cast and passes the caller's reference on.
        ''' </summary>
        Public Shared Sub GUIToObject(ByVal objControl As System.Windows.Forms.Control, ByRef objDeviceAdminSetting As CDeviceAdminSetting)
            With GetControlType(objControl)
                .GUIToObject(objDeviceAdminSetting)
            End With
        End Sub

        ''' <summary>
        ''' Configures all fifteen children in one pass, sharing the panel's ToolTip1 and the same
        ''' objParameterInfo. Boolean-style children get on/off or use/not-use message pairs from
        ''' objParameterInfo. Text and number children get their definition item from GetDefineItem
        ''' plus an input mode and a read-only flag. This must run before the children are read or
        ''' shown, since it is where they receive those settings.
        ''' </summary>
        Public Shared Sub InitControl(ByVal objControl As System.Windows.Forms.Control, ByVal objParameterInfo As CParameterInfo)
            With GetControlType(objControl)

                ' The enable switch uses the on/off message pair, while the four method flags and
                ' DsnResult use the use/not-use pair.
                .ctlMlRcvSmtpEnable.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, .ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
                ' The SSL type is set up as read-only text, so the panel displays it but the user
                ' cannot edit it.
                .ctlMlRcvSmtpSslType.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlMlRcvSmtpSslType), UserComponent.PsaInputText.ControlType.Read, .ToolTip1, objParameterInfo, CConst.IsReadOnly.Yes, CConst.DoDispValueOnSpread.Yes)
                ' Both port numbers are editable and restricted to numeric input through
                ' ReadWriteNumber.
                .ctlMlRcvSmtpPortNo.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlMlRcvSmtpPortNo), UserComponent.PsaInputText.ControlType.ReadWriteNumber, .ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                .ctlMlRcvSmtpSslPortNo.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlMlRcvSmtpSslPortNo), UserComponent.PsaInputText.ControlType.ReadWriteNumber, .ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                ' The authentication type is a selection whose choices come from
                ' CAdmin.GetMailRcvSmtpAuthTypeItemList rather than from free text.
                .ctlMlRcvSmtpAuthType.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlMlRcvSmtpAuthType), CAdmin.GetMailRcvSmtpAuthTypeItemList(), .ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
                ' The timeout is editable but uses the ReadWriteTel input mode rather than
                ' ReadWriteNumber.
                .ctlMlRcvSmtpTimeOut.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlMlRcvSmtpTimeOut), UserComponent.PsaInputText.ControlType.ReadWriteTel, .ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                .ctlMlRcvSmtpLoginUse.InitControl(objParameterInfo.DoUseMessage, objParameterInfo.DoNotUseMessage, .ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
                .ctlMlRcvSmtpPlainUse.InitControl(objParameterInfo.DoUseMessage, objParameterInfo.DoNotUseMessage, .ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
                .ctlMlRcvSmtpCramMd5Use.InitControl(objParameterInfo.DoUseMessage, objParameterInfo.DoNotUseMessage, .ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
                .ctlMlRcvSmtpDigestMd5Use.InitControl(objParameterInfo.DoUseMessage, objParameterInfo.DoNotUseMessage, .ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
                ' The three list controls get no definition item, matching GetDefineItem having no
                ' entries for them. They pass DoDispValueOnSpread.No, unlike every other child.
                .ctlMlRcvSmtpAuthSetting.InitControl(.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.No)
                .ctlMlRcvSmtpDomainFilterAdmission.InitControl(.ToolTip1, objParameterInfo, UCtlAdminListMailReceiveSmtpDomainFilter.DomainModeType.Admission, CConst.DoDispValueOnSpread.No)
                .ctlMlRcvSmtpDomainFilterRejection.InitControl(.ToolTip1, objParameterInfo, UCtlAdminListMailReceiveSmtpDomainFilter.DomainModeType.Rejection, CConst.DoDispValueOnSpread.No)
                .ctlMlRcvSmtpDsnResult.InitControl(objParameterInfo.DoUseMessage, objParameterInfo.DoNotUseMessage, .ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
                ' The maximum connection count is numeric and read-only, so it is shown but never
                ' edited on this panel.
                .ctlMlRcvSmtpMaxConnectCount.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlMlRcvSmtpMaxConnectCount), UserComponent.PsaInputText.ControlType.ReadNumber, .ToolTip1, objParameterInfo, CConst.IsReadOnly.Yes, CConst.DoDispValueOnSpread.Yes)

            End With

        End Sub

        ''' <summary>
        ''' Looks up the definition item for a key in the shared
        ''' Validater.DefDeviceInfoDetail_MailReceiveSmtp table. Authentication-related keys are
        ''' read from the nested Authentication part of that table. Twelve keys are mapped here,
        ''' while InitControl in this class asks only for SslType, PortNo, SslPortNo, AuthType,
        ''' TimeOut and MaxConnectCount. The authentication-setting and domain-filter keys have no
        ''' entry.
        ''' </summary>
        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As CDefineItem
            Dim objItem As DeviceInfoDetail.CMailReceiveSmtp = Validater.DefDeviceInfoDetail_MailReceiveSmtp

            With objItem
                Select Case enmType
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpEnable
                        Return .Enable
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpSslType
                        Return .SslType
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpPortNo
                        Return .PortNo
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpSslPortNo
                        Return .SslPortNo
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpAuthType
                        Return .Authentication.Type
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpTimeOut
                        Return .TimeOut
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpLoginUse
                        Return .Authentication.AuthenticationMethod.Login
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpPlainUse
                        Return .Authentication.AuthenticationMethod.Plain
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpCramMd5Use
                        Return .Authentication.AuthenticationMethod.CramMd5
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpDigestMd5Use
                        Return .Authentication.AuthenticationMethod.DigestMd5
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpDsnResult
                        Return .DsnResult
                    Case CConst.TypeAdminSetting.ctlMlRcvSmtpMaxConnectCount
                        Return .MaxConnectCount

                End Select
            End With
            ' Reached only when no case matched; the local is cleared and Nothing is returned in
            ' place of a definition item.
            objItem = Nothing
            Return Nothing
        End Function

    End Class
End Namespace
