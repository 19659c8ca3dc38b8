' Maps each mail-receive setting type onto the matching child control of an MfpEmailPopSetting
' panel. Every public method receives that panel as a plain Control and casts it through
' GetControlType. The getters read a child's value or text, return the child itself, or build a
' default string from the original device admin setting. Composite controls combine several stored
' fields through their CreateValueList. InitControl wires each child to its definition item from
' GetDefineItem, the panel's shared ToolTip1 and the parameter info, while GUIToObject leaves
' writing back to the panel. The class holds no fields, so each call works only on its arguments
' and the definition data it reads.
Option Explicit On
Option Strict On
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility

Namespace GUI.MdiChild.AdminSetting.Common.Process.Network
    ''' <summary>
    ''' All members are Shared, so the class is used without an instance. Callers pick a setting by
    ''' its CConst.TypeAdminSetting value and get the matching piece of the POP panel.
    ''' </summary>
    Public Class CEmailPopSetting

#Region "Public Method"

        '----------------------------------------------
        'Name : GetControlType
        'Function : Control正規化
        '----------------------------------------------
        Private Shared Function GetControlType(ByVal objControl As Control) As MfpEmailPopSetting
            ' CType on a reference throws InvalidCastException when the control is not an
            ' MfpEmailPopSetting. A Nothing control comes back as Nothing, and the caller then
            ' fails on its first member access. Every public method depends on this cast, although
            ' GetDefaultData uses it only in its composite branches.
            Return CType(objControl, MfpEmailPopSetting)
        End Function

        '----------------------------------------------
        'Name : GetDisplayData
        'Function : 表示データ取得
        '----------------------------------------------
        Public Shared Function GetDisplayData(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String

            ' Starts empty, so a type that no branch assigns, including any type outside the
            ' mail-receive group, comes back as an empty string rather than Nothing.
            Dim strReturn As String = ""
            Dim objDetailControl As MfpEmailPopSetting = GetControlType(objControl)

            ' Each branch reads GetValue from the child control of the same name. GetDisplayValue
            ' keeps the same type-to-control table but reads GetText, so the two methods must be
            ' changed together when a setting is added.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlMailReceiveEnable
                    strReturn = objDetailControl.ctlMailReceiveEnable.GetValue

                Case CConst.TypeAdminSetting.ctlMailReceiveServerAddress
                    strReturn = objDetailControl.ctlMailReceiveServerAddress.GetValue

                Case CConst.TypeAdminSetting.ctlMailReceivePortNo
                    strReturn = objDetailControl.ctlMailReceivePortNo.GetValue

                Case CConst.TypeAdminSetting.ctlMailReceiveUserSslTsl
                    strReturn = objDetailControl.ctlMailReceiveUserSslTsl.GetValue

                Case CConst.TypeAdminSetting.ctlMailReceiveCheckCertificate
                    strReturn = objDetailControl.ctlMailReceiveCheckCertificate.GetValue

                Case CConst.TypeAdminSetting.ctlMailReceiveSslTslPortNo
                Case CConst.TypeAdminSetting.ctlMailReceiveUserName
                    strReturn = objDetailControl.ctlMailReceiveUserName.GetValue

                Case CConst.TypeAdminSetting.ctlMailReceivePassword
                Case CConst.TypeAdminSetting.ctlMailReceiveApop
                    strReturn = objDetailControl.ctlMailReceiveApop.GetValue

                Case CConst.TypeAdminSetting.ctlMailReceiveTimeOut
                    strReturn = objDetailControl.ctlMailReceiveTimeOut.GetValue

                Case CConst.TypeAdminSetting.ctlMailReceiveMdnResult
                    strReturn = objDetailControl.ctlMailReceiveMdnResult.GetValue

                Case CConst.TypeAdminSetting.ctlMailReceiveAutoReceive
                    strReturn = objDetailControl.ctlMailReceiveAutoReceive.GetValue

            End Select

            objDetailControl = Nothing

            Return strReturn

        End Function

        '----------------------------------------------
        'Name : GetDisplayValue
        'Function : 表示内容の取得
        '----------------------------------------------
        Public Shared Function GetDisplayValue(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String

            Dim strReturn As String = ""
            Dim objDetailControl As MfpEmailPopSetting = GetControlType(objControl)

            ' The table matches GetDisplayData branch for branch; only the accessor differs
            ' (GetText instead of GetValue). Keep the two in step.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlMailReceiveEnable
                    strReturn = objDetailControl.ctlMailReceiveEnable.GetText

                Case CConst.TypeAdminSetting.ctlMailReceiveServerAddress
                    strReturn = objDetailControl.ctlMailReceiveServerAddress.GetText

                Case CConst.TypeAdminSetting.ctlMailReceivePortNo
                    strReturn = objDetailControl.ctlMailReceivePortNo.GetText

                Case CConst.TypeAdminSetting.ctlMailReceiveUserSslTsl
                    strReturn = objDetailControl.ctlMailReceiveUserSslTsl.GetText

                Case CConst.TypeAdminSetting.ctlMailReceiveCheckCertificate
                    strReturn = objDetailControl.ctlMailReceiveCheckCertificate.GetText

                Case CConst.TypeAdminSetting.ctlMailReceiveSslTslPortNo
                Case CConst.TypeAdminSetting.ctlMailReceiveUserName
                    strReturn = objDetailControl.ctlMailReceiveUserName.GetText

                Case CConst.TypeAdminSetting.ctlMailReceivePassword
                Case CConst.TypeAdminSetting.ctlMailReceiveApop
                    strReturn = objDetailControl.ctlMailReceiveApop.GetText

                Case CConst.TypeAdminSetting.ctlMailReceiveTimeOut
                    strReturn = objDetailControl.ctlMailReceiveTimeOut.GetText

                Case CConst.TypeAdminSetting.ctlMailReceiveMdnResult
                    strReturn = objDetailControl.ctlMailReceiveMdnResult.GetText

                Case CConst.TypeAdminSetting.ctlMailReceiveAutoReceive
                    strReturn = objDetailControl.ctlMailReceiveAutoReceive.GetText

            End Select

            objDetailControl = Nothing

            Return strReturn

        End Function

        '----------------------------------------------
        'Name : GetControl
        'Function : Control取得メソッド
        '----------------------------------------------
        Public Shared Function GetControl(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As Control

            ' Returns the panel's own child instance, not a value read from it, so the caller acts
            ' on the live control.
            Dim objTargetControl As MfpEmailPopSetting = GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlMailReceiveEnable
                    Return objTargetControl.ctlMailReceiveEnable

                Case CConst.TypeAdminSetting.ctlMailReceiveServerAddress
                    Return objTargetControl.ctlMailReceiveServerAddress

                Case CConst.TypeAdminSetting.ctlMailReceivePortNo
                    Return objTargetControl.ctlMailReceivePortNo

                Case CConst.TypeAdminSetting.ctlMailReceiveUserSslTsl
                    Return objTargetControl.ctlMailReceiveUserSslTsl

                Case CConst.TypeAdminSetting.ctlMailReceiveCheckCertificate
                    Return objTargetControl.ctlMailReceiveCheckCertificate

                Case CConst.TypeAdminSetting.ctlMailReceiveSslTslPortNo
                Case CConst.TypeAdminSetting.ctlMailReceiveUserName
                    Return objTargetControl.ctlMailReceiveUserName

                Case CConst.TypeAdminSetting.ctlMailReceivePassword
                Case CConst.TypeAdminSetting.ctlMailReceiveApop
                    Return objTargetControl.ctlMailReceiveApop

                Case CConst.TypeAdminSetting.ctlMailReceiveTimeOut
                    Return objTargetControl.ctlMailReceiveTimeOut

                Case CConst.TypeAdminSetting.ctlMailReceiveMdnResult
                    Return objTargetControl.ctlMailReceiveMdnResult

                Case CConst.TypeAdminSetting.ctlMailReceiveAutoReceive
                    Return objTargetControl.ctlMailReceiveAutoReceive

            End Select

            objTargetControl = Nothing

            ' Reached only when no branch has returned, so an unmapped type gives Nothing and the
            ' caller must check for it.
            Return Nothing

        End Function

        '----------------------------------------------
        'Name : GetDefaultData
        'Function : デフォルトデータ取得
        '----------------------------------------------
        Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As CDeviceAdminSetting, _
                                              ByVal enmType As CConst.TypeAdminSetting, _
                                              ByVal objControl As Control) As String

            ' Values come from the original device setting, not from what the panel currently
            ' shows. objControl is cast only for the composite settings, whose CreateValueList
            ' packs several stored fields into one string.
            Dim strReturn As String = ""

            ' If the device setting or its NetworkSetting is Nothing, this line throws
            ' NullReferenceException before any type is checked.
            Dim objOriginalDetailSetting As CMailReceive = objOriginalDeviceAdminSetting.NetworkSetting.MailReceive

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlMailReceiveEnable
                    strReturn = objOriginalDetailSetting.IsEnable.ToString

                Case CConst.TypeAdminSetting.ctlMailReceiveServerAddress
                    ' Single-field settings (server address, port, timeout) are returned as
                    ' stored, and plain flags through ToString, without touching the control.
                    strReturn = objOriginalDetailSetting.ServerAddress

                Case CConst.TypeAdminSetting.ctlMailReceivePortNo
                    strReturn = objOriginalDetailSetting.PortNo

                Case CConst.TypeAdminSetting.ctlMailReceiveUserSslTsl
                    ' The SSL/TLS use flag and its port number are combined by the control, so one
                    ' default string covers both stored fields.
                    strReturn = GetControlType(objControl).ctlMailReceiveUserSslTsl.CreateValueList(objOriginalDetailSetting.IsUserSslTsl, objOriginalDetailSetting.SslTslPortNo)

                Case CConst.TypeAdminSetting.ctlMailReceiveCheckCertificate
                    ' The five certificate verification flags are passed in a fixed order:
                    ' expiration date, CN, key directions, chain, lapse confirmation. This matches
                    ' the order of the five define items this control receives in InitControl.
                    strReturn = GetControlType(objControl).ctlMailReceiveCheckCertificate.CreateValueList(objOriginalDetailSetting.VerificationStrength.IsExpirationDate, objOriginalDetailSetting.VerificationStrength.IsCN, objOriginalDetailSetting.VerificationStrength.IsKeyDirections, objOriginalDetailSetting.VerificationStrength.IsChain, objOriginalDetailSetting.VerificationStrength.IsLapseConfirmation)

                Case CConst.TypeAdminSetting.ctlMailReceiveSslTslPortNo
                Case CConst.TypeAdminSetting.ctlMailReceiveUserName
                    ' User name, password-enable flag and password are packed together. This
                    ' matches the user name and password define items that the same control
                    ' receives in InitControl.
                    strReturn = GetControlType(objControl).ctlMailReceiveUserName.CreateValueList(objOriginalDetailSetting.User, objOriginalDetailSetting.IsPasswordEnable, objOriginalDetailSetting.Password)

                Case CConst.TypeAdminSetting.ctlMailReceivePassword
                Case CConst.TypeAdminSetting.ctlMailReceiveApop
                    strReturn = objOriginalDetailSetting.IsApop.ToString

                Case CConst.TypeAdminSetting.ctlMailReceiveTimeOut
                    strReturn = objOriginalDetailSetting.TimeOut

                Case CConst.TypeAdminSetting.ctlMailReceiveMdnResult
                    strReturn = objOriginalDetailSetting.IsMdnResult.ToString

                Case CConst.TypeAdminSetting.ctlMailReceiveAutoReceive
                    ' The auto-receive enable flag and polling interval are merged into one
                    ' string. GetDefineItem likewise maps this type to
                    ' AutoReceiveCheck.PollingInterval.
                    strReturn = GetControlType(objControl).ctlMailReceiveAutoReceive.CreateValueList(objOriginalDetailSetting.AutoReceiveCheck.IsEnable, objOriginalDetailSetting.AutoReceiveCheck.PollingInterval)

            End Select

            objOriginalDetailSetting = Nothing

            Return strReturn

        End Function

        '----------------------------------------------
        'Name : VisibleTargetPanel
        'Function : パネル表示
        '----------------------------------------------
        Public Shared Sub VisibleTargetPanel(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting)

            ' Only the control for the given type is made visible. Nothing is hidden here, so
            ' controls shown by earlier calls stay visible until other code hides them.
            Dim objMailSendPane As MfpEmailPopSetting = GetControlType(objControl)

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlMailReceiveEnable
                    objMailSendPane.ctlMailReceiveEnable.Visible = True

                Case CConst.TypeAdminSetting.ctlMailReceiveServerAddress
                    objMailSendPane.ctlMailReceiveServerAddress.Visible = True

                Case CConst.TypeAdminSetting.ctlMailReceivePortNo
                    objMailSendPane.ctlMailReceivePortNo.Visible = True

                Case CConst.TypeAdminSetting.ctlMailReceiveUserSslTsl
                    objMailSendPane.ctlMailReceiveUserSslTsl.Visible = True

                Case CConst.TypeAdminSetting.ctlMailReceiveCheckCertificate
                    objMailSendPane.ctlMailReceiveCheckCertificate.Visible = True

                Case CConst.TypeAdminSetting.ctlMailReceiveSslTslPortNo
                Case CConst.TypeAdminSetting.ctlMailReceiveUserName
                    objMailSendPane.ctlMailReceiveUserName.Visible = True

                Case CConst.TypeAdminSetting.ctlMailReceivePassword
                Case CConst.TypeAdminSetting.ctlMailReceiveApop
                    objMailSendPane.ctlMailReceiveApop.Visible = True

                Case CConst.TypeAdminSetting.ctlMailReceiveTimeOut
                    objMailSendPane.ctlMailReceiveTimeOut.Visible = True

                Case CConst.TypeAdminSetting.ctlMailReceiveMdnResult
                    objMailSendPane.ctlMailReceiveMdnResult.Visible = True

                Case CConst.TypeAdminSetting.ctlMailReceiveAutoReceive
                    objMailSendPane.ctlMailReceiveAutoReceive.Visible = True

            End Select

            objMailSendPane = Nothing

        End Sub

        '----------------------------------------------
        'Name : GUIToObject
        'Function : Object設定
        '----------------------------------------------
        Public Shared Sub GUIToObject(ByVal objControl As Control, _
                                      ByRef objDeviceAdminSetting As CDeviceAdminSetting)

            Dim objTargetControl As MfpEmailPopSetting = GetControlType(objControl)

            ' The panel itself copies its fields into the device setting. This wrapper adds only
            ' the cast, so the Control passed in must be the POP panel.
            objTargetControl.GUIToObject(objDeviceAdminSetting)

            objTargetControl = Nothing

        End Sub

        '----------------------------------------------
        'Name : InitControl
        'Function : Control初期化
        '----------------------------------------------
        Public Shared Sub InitControl(ByVal objControl As Control, _
                                      ByVal objParameterInfo As CParameterInfo)

            ' Each child is initialized with the panel's shared ToolTip1 and the same parameter
            ' info. All ten calls pass DoDispValueOnSpread.Yes.
            Dim objTargetControl As MfpEmailPopSetting = GetControlType(objControl)

            With objTargetControl
                ' On/off toggles take their captions from the parameter info instead of a define
                ' item. The APOP toggle below uses the same on/off pair, while MDN result uses the
                ' use/do-not-use pair.
                .ctlMailReceiveEnable.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, .ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
                ' The server address input is typed IPv4Address and the port input PortNumber.
                ' Each has its own define item and is editable (IsReadOnly.No).
                .ctlMailReceiveServerAddress.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlMailReceiveServerAddress), UserComponent.PsaInputText.ControlType.IPv4Address, .ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                .ctlMailReceivePortNo.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlMailReceivePortNo), UserComponent.PsaInputText.ControlType.PortNumber, .ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                ' This composite control receives the SslTslPortNo define item rather than
                ' UserSslTsl, and its text input is typed PortNumber. Its column caption comes
                ' from the resource ColumnName_MailReceiveSslTslPortNo. It passes
                ' DoControlEnable.No, unlike the auto-receive control below.
                .ctlMailReceiveUserSslTsl.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlMailReceiveSslTslPortNo), _
                                                      UserComponent.PsaInputText.ControlType.PortNumber, _
                                                      .ToolTip1, _
                                                      objParameterInfo, _
                                                      objParameterInfo.ManageOnMessage, _
                                                      objParameterInfo.ManageOffMessage, _
                                                      DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library.CResource.GetResource("ColumnName_MailReceiveSslTslPortNo", "", ""), _
                                                      CConst.DoControlEnable.No, _
                                                      CConst.IsReadOnly.No, _
                                                      CConst.DoDispValueOnSpread.Yes)


                ' The certificate check control is built from five per-check define items, because
                ' GetDefineItem has no single item for ctlMailReceiveCheckCertificate itself.
                .ctlMailReceiveCheckCertificate.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlMailReceiveExpirationDate), _
                                                            GetDefineItem(CConst.TypeAdminSetting.ctlMailReceiveCN), _
                                                            GetDefineItem(CConst.TypeAdminSetting.ctlMailReceiveKeyDirections), _
                                                            GetDefineItem(CConst.TypeAdminSetting.ctlMailReceiveChain), _
                                                            GetDefineItem(CConst.TypeAdminSetting.ctlMailReceiveLapseConfirmation), _
                                                            .ToolTip1, _
                                                            objParameterInfo, _
                                                            CConst.DoDispValueOnSpread.Yes)

                ' The user name and password define items go to one control, which uses the
                ' resource ListColumn_UserName as its column caption.
                .ctlMailReceiveUserName.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlMailReceiveUserName), _
                                                    GetDefineItem(CConst.TypeAdminSetting.ctlMailReceivePassword), _
                                                    .ToolTip1, _
                                                    objParameterInfo, _
                                                    DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library.CResource.GetResource("ListColumn_UserName", "", ""), _
                                                    CConst.DoDispValueOnSpread.Yes)

                .ctlMailReceiveApop.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, .ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
                ' Besides its define item, the timeout control gets an item list from
                ' CAdmin.GetMailReceiveTimeOutItemList.
                .ctlMailReceiveTimeOut.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlMailReceiveTimeOut), _
                                                   CAdmin.GetMailReceiveTimeOutItemList(), .ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)

                .ctlMailReceiveMdnResult.InitControl(objParameterInfo.DoUseMessage, objParameterInfo.DoNotUseMessage, .ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)

                ' Auto-receive pairs an on/off part with a PollingTime-typed input, using the
                ' manage on/off captions and DoControlEnable.Yes. Its define item is the polling
                ' interval.
                .ctlMailReceiveAutoReceive.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlMailReceiveAutoReceive), _
                                                       UserComponent.PsaInputText.ControlType.PollingTime, _
                                                       .ToolTip1, _
                                                       objParameterInfo, _
                                                       objParameterInfo.ManageOnMessage, _
                                                       objParameterInfo.ManageOffMessage, _
                                                       DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library.CResource.GetResource("ListColumn_MailReceivePollingTime", "", ""), _
                                                       CConst.DoControlEnable.Yes, _
                                                       CConst.IsReadOnly.No, _
                                                       CConst.DoDispValueOnSpread.Yes)

            End With

            objTargetControl = Nothing

        End Sub

        '----------------------------------------------
        'Name : GetDefineItem
        'Function : 定義項目取得
        '----------------------------------------------
        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem

            ' Every define item is read from Validater.DefDeviceInfoDetail_MailReceive. This
            ' CMailReceive is the one in the Define namespace, not the device-setting class of the
            ' same name that GetDefaultData uses.
            Dim objMailReceiveInfo As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DeviceInfoDetail.CMailReceive = Validater.DefDeviceInfoDetail_MailReceive

            ' Unlike the public methods, this table also covers the five certificate sub-checks,
            ' which only InitControl asks for.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlMailReceiveEnable
                    Return objMailReceiveInfo.Enable

                Case CConst.TypeAdminSetting.ctlMailReceiveServerAddress
                    Return objMailReceiveInfo.ServerAddress

                Case CConst.TypeAdminSetting.ctlMailReceivePortNo
                    Return objMailReceiveInfo.PortNo

                Case CConst.TypeAdminSetting.ctlMailReceiveUserSslTsl
                    Return objMailReceiveInfo.UserSslTsl

                ' This branch returns nothing of its own and falls through to Return Nothing
                ' below. The certificate control is initialized from the sub-items that follow.
                Case CConst.TypeAdminSetting.ctlMailReceiveCheckCertificate
                    'NOP

                Case CConst.TypeAdminSetting.ctlMailReceiveExpirationDate
                    Return objMailReceiveInfo.VerificationStrength.ExpirationDate

                Case CConst.TypeAdminSetting.ctlMailReceiveCN
                    Return objMailReceiveInfo.VerificationStrength.CN

                Case CConst.TypeAdminSetting.ctlMailReceiveKeyDirections
                    Return objMailReceiveInfo.VerificationStrength.KeyDirections

                Case CConst.TypeAdminSetting.ctlMailReceiveChain
                    Return objMailReceiveInfo.VerificationStrength.Chain

                Case CConst.TypeAdminSetting.ctlMailReceiveLapseConfirmation
                    Return objMailReceiveInfo.VerificationStrength.LapseConfirmation

                Case CConst.TypeAdminSetting.ctlMailReceiveSslTslPortNo
                    Return objMailReceiveInfo.SslTslPortNo

                Case CConst.TypeAdminSetting.ctlMailReceiveUserName
                    Return objMailReceiveInfo.User

                Case CConst.TypeAdminSetting.ctlMailReceivePassword
                    Return objMailReceiveInfo.Password

                Case CConst.TypeAdminSetting.ctlMailReceiveApop
                    Return objMailReceiveInfo.Apop

                Case CConst.TypeAdminSetting.ctlMailReceiveTimeOut
                    Return objMailReceiveInfo.TimeOut

                Case CConst.TypeAdminSetting.ctlMailReceiveMdnResult
                    ' The MDN result type maps to the ReplayMdn define item, whose name differs
                    ' from the type name.
                    Return objMailReceiveInfo.ReplayMdn

                Case CConst.TypeAdminSetting.ctlMailReceiveAutoReceive
                    ' The auto-receive type resolves to the nested polling interval item, not to
                    ' an enable flag.
                    Return objMailReceiveInfo.AutoReceiveCheck.PollingInterval

            End Select

            objMailReceiveInfo = Nothing

            ' Returned for an unmapped type. Every type that InitControl passes to this method has
            ' its own branch above.
            Return Nothing

        End Function

#End Region

    End Class
End Namespace
