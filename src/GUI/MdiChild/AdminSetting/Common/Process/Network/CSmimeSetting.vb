Option Strict On
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DeviceInfoDetail
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device

Namespace GUI.MdiChild.AdminSetting.Common.Process.Network
#Region "Class CSmime"

    ''' <summary>
    ''' Static helper for the S/MIME section of the administrator settings screen. Each public
    ''' method takes the panel as a plain Control and picks one sub-control by its
    ''' CConst.TypeAdminSetting value. The panel must be an MfpSmimeSetting.
    ''' </summary>
    Public Class CSmimeSetting

#Region "Class Public Function"

        ''' <summary>
        ''' Get Smime Control Type
        ''' </summary>
        ''' <param name="objControl">Control.</param>
        ''' <returns>Smime Setting Control.</returns>
        ''' <remarks>For TASK_PH6-1551 Sub-task 152</remarks>
        Private Shared Function GetControlType(ByVal objControl As Control) As MfpSmimeSetting
            ' CType throws InvalidCastException if the control is not an MfpSmimeSetting. If
            ' Nothing is passed, Nothing is returned and the next member access throws
            ' NullReferenceException. Every public method here relies on this cast.
            Return CType(objControl, MfpSmimeSetting)
        End Function

        ''' <summary>
        ''' Initialize Control.
        ''' </summary>
        ''' <param name="objControl">Control.</param>
        ''' <param name="objParameterInfo">Parameter Information.</param>
        ''' <param name="objDevice">Device.</param>
        ''' <remarks>For TASK_PH6-1551 Sub-task 152</remarks>
        Public Shared Sub InitControl(ByVal objControl As Control,
                                      ByVal objParameterInfo As CParameterInfo,
                                      ByVal objDevice As DataObjectV511s.CDevice)
            ' Each sub-control gets its own texts and lists. The encryption list is the only one
            ' built from objDevice, so its choices can differ from device to device. The
            ' check-certificate control takes four define items, in the same order that
            ' GetDefaultData passes the four verification flags.
            Dim objControlType As MfpSmimeSetting = Nothing

            'Category Smime Setting
            'Get Smime Control Type
            objControlType = GetControlType(objControl)

            '[Condition]
            'Object Type: Dropdown Type. Init
            With objControlType.ctlSmimeCondition
                ' The condition dropdown is the only one given the enabled and disabled messages,
                ' and it gets no tooltip.
                .InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlSmimeCondition),
                             objParameterInfo.EnabledMessage, objParameterInfo.DisabledMessage, objParameterInfo,
                             CConst.DoDispValueOnSpread.Yes)
            End With

            '[Enable]
            'Object Type: Dropdown Type. Init
            With objControlType.ctlSmimeEnable
                ' The enable dropdown gets the on and off messages and no define item.
                .InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, objControlType.ToolTip1,
                             objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            End With

            '[Signature]
            'Object Type: Dropdown Type. Init
            With objControlType.ctlSmimeSignature
                'Combine Value No Menu SMimeSignature Item List And ValueList of Control.
                .InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlSmimeSignature),
                             CAdmin.GetSmimeSignatureItemList, objControlType.ToolTip1,
                             objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            End With

            '[Encryption]
            'Object Type: Dropdown Type. Init
            With objControlType.ctlSmimeEncryption
                'Combine Value No Menu SMimeEncryption Item List And ValueList of Control.
                .InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlSmimeEncryption),
                             CAdmin.GetSmimeEncryptionItemList(objDevice), objControlType.ToolTip1,
                             objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            End With

            '[Untrusted Mail]
            'Object Type: Dropdown Type. Init
            With objControlType.ctlSmimeUntrustedMail
                ' Untrusted mail, automatic obtain and print information all use the same manage
                ' on and off messages.
                .InitControl(objParameterInfo.ManageOnMessage, objParameterInfo.ManageOffMessage,
                             objControlType.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            End With

            '[Automatic obtain]
            'Object Type: Dropdown Type. Init
            With objControlType.ctlSmimeAutomaticObtain
                .InitControl(objParameterInfo.ManageOnMessage, objParameterInfo.ManageOffMessage,
                             objControlType.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            End With

            '[Print infomation]
            'Object Type: Dropdown Type. Init
            With objControlType.ctlSmimePrintInfomation
                .InitControl(objParameterInfo.ManageOnMessage, objParameterInfo.ManageOffMessage,
                             objControlType.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            End With

            '[Check certificate]
            'Object Type: Checkbox Type. Init
            With objControlType.ctlSmimeCheckCertificate
                'Init Control with item values.
                .InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlSmimeExpirationDate),
                             GetDefineItem(CConst.TypeAdminSetting.ctlSmimeKeyDirections),
                             GetDefineItem(CConst.TypeAdminSetting.ctlSmimeChain),
                             GetDefineItem(CConst.TypeAdminSetting.ctlSmimeLapseConfirmation),
                             objControlType.ToolTip1,
                             objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            End With

            ' This only clears the local reference. The control and its state are not changed.
            objControlType = Nothing
        End Sub

        ''' <summary>
        ''' Get Defined Item.
        ''' </summary>
        ''' <param name="enmType">Type of Admin Setting.</param>
        ''' <returns>Return Defined Item.</returns>
        ''' <remarks>For TASK_PH6-1551 Sub-task 152</remarks>
        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As CDefineItem
            'Declare variable. Function Result.
            Dim objResult As CDefineItem = Nothing
            'Declare variable. Smime define Object
            Dim objSmimeDefine As CSMime = Validater.DefDeviceInfoDetail_SMime

            'Get Defined Item.
            Select Case enmType
                ' Types not listed here leave the result as Nothing, so callers must be ready for
                ' Nothing.
                Case CConst.TypeAdminSetting.ctlSmimeCondition
                    '[Condition]
                    objResult = objSmimeDefine.Condition

                Case CConst.TypeAdminSetting.ctlSmimeEnable
                    '[Enable]
                    objResult = objSmimeDefine.Enable

                Case CConst.TypeAdminSetting.ctlSmimeSignature
                    '[Signature]
                    objResult = objSmimeDefine.Signature

                Case CConst.TypeAdminSetting.ctlSmimeEncryption
                    '[Encryption]
                    objResult = objSmimeDefine.Encryption

                Case CConst.TypeAdminSetting.ctlSmimeUntrustedMail
                    '[Untrusted Mail]
                    objResult = objSmimeDefine.UntrustedMail

                Case CConst.TypeAdminSetting.ctlSmimeAutomaticObtain
                    '[Auto Matic Obtain]
                    objResult = objSmimeDefine.AutomaticObtain

                Case CConst.TypeAdminSetting.ctlSmimePrintInfomation
                    '[Print Infomation]
                    objResult = objSmimeDefine.PrintInfomation

                ' Check certificate has no define item of its own. Its four sub-items are fetched
                ' one by one through the cases below, so this case returns Nothing.
                Case CConst.TypeAdminSetting.ctlSmimeCheckCertificate
                    '[Check Certificate]
                    'Not use will return to Nothing.

                Case CConst.TypeAdminSetting.ctlSmimeExpirationDate
                    'Expiration date
                    objResult = objSmimeDefine.VerificationStrength.ExpirationDate

                Case CConst.TypeAdminSetting.ctlSmimeKeyDirections
                    'Key usage directions
                    objResult = objSmimeDefine.VerificationStrength.KeyDirections

                Case CConst.TypeAdminSetting.ctlSmimeChain
                    'Chain
                    objResult = objSmimeDefine.VerificationStrength.Chain

                Case CConst.TypeAdminSetting.ctlSmimeLapseConfirmation
                    'Lapse confirmation
                    objResult = objSmimeDefine.VerificationStrength.LapseConfirmation

            End Select
            ' Only the local reference is cleared. The shared define object is not changed.
            objSmimeDefine = Nothing

            'Return result.
            Return objResult
        End Function

        ''' <summary>
        ''' Get display value.
        ''' </summary>
        ''' <param name="objControl">Control.</param>
        ''' <param name="enmType">Component type.</param>
        ''' <returns>Display value.</returns>
        ''' <remarks>For TASK_PH6-1551 Sub-task 152</remarks>
        Public Shared Function GetDisplayData(ByVal objControl As Control,
                                              ByVal enmType As CConst.TypeAdminSetting) As String
            'Declare variable. Display value.
            Dim strResult As String = ""
            'Declare variable. Control type
            Dim objControlType As MfpSmimeSetting = GetControlType(objControl)

            ' This returns each control's value (GetValue), not its shown text; GetDisplayValue
            ' returns the text. A type not listed here returns an empty string.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlSmimeCondition
                    '[Condition]
                    'Get display value.
                    strResult = objControlType.ctlSmimeCondition.GetValue

                Case CConst.TypeAdminSetting.ctlSmimeEnable
                    '[Enable]
                    'Get display value.
                    strResult = objControlType.ctlSmimeEnable.GetValue

                Case CConst.TypeAdminSetting.ctlSmimeSignature
                    '[Signature]
                    'Get display value.
                    strResult = objControlType.ctlSmimeSignature.GetValue

                Case CConst.TypeAdminSetting.ctlSmimeEncryption
                    '[Encryption]
                    'Get display value.
                    strResult = objControlType.ctlSmimeEncryption.GetValue

                Case CConst.TypeAdminSetting.ctlSmimeUntrustedMail
                    '[Untrusted Mail]
                    'Get display value.
                    strResult = objControlType.ctlSmimeUntrustedMail.GetValue

                Case CConst.TypeAdminSetting.ctlSmimeAutomaticObtain
                    '[Auto Matic Obtain]
                    'Get display value.
                    strResult = objControlType.ctlSmimeAutomaticObtain.GetValue

                Case CConst.TypeAdminSetting.ctlSmimePrintInfomation
                    '[Print Infomation]
                    'Get display value.
                    strResult = objControlType.ctlSmimePrintInfomation.GetValue

                ' For check certificate the value is whatever the control builds from its four
                ' boxes. GetDefaultData builds a value in the same form through CreateValueList,
                ' so the two can be compared.
                Case CConst.TypeAdminSetting.ctlSmimeCheckCertificate
                    '[Check Certificate]
                    'Get display value.
                    strResult = objControlType.ctlSmimeCheckCertificate.GetValue

            End Select
            objControlType = Nothing

            'Return result.
            Return strResult
        End Function

        ''' <summary>
        ''' Get display value.
        ''' </summary>
        ''' <param name="objControl">Control.</param>
        ''' <param name="enmType">Component type.</param>
        ''' <returns>Display value.</returns>
        ''' <remarks>For TASK_PH6-1551 Sub-task 152</remarks>
        Public Shared Function GetDisplayValue(ByVal objControl As Control,
                                               ByVal enmType As CConst.TypeAdminSetting) As String
            'Declare variable. Display value.
            Dim strResult As String = ""
            'Declare variable. Control type
            Dim objControlType As MfpSmimeSetting = GetControlType(objControl)

            ' This returns each control's shown text (GetText), not its value; GetDisplayData
            ' returns the value. A type not listed here returns an empty string.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlSmimeCondition
                    '[Condition]
                    'Get display value.
                    strResult = objControlType.ctlSmimeCondition.GetText

                Case CConst.TypeAdminSetting.ctlSmimeEnable
                    '[Enable]
                    'Get display value.
                    strResult = objControlType.ctlSmimeEnable.GetText

                Case CConst.TypeAdminSetting.ctlSmimeSignature
                    '[Signature]
                    'Get display value.
                    strResult = objControlType.ctlSmimeSignature.GetText

                Case CConst.TypeAdminSetting.ctlSmimeEncryption
                    '[Encryption]
                    'Get display value.
                    strResult = objControlType.ctlSmimeEncryption.GetText

                Case CConst.TypeAdminSetting.ctlSmimeUntrustedMail
                    '[Untrusted Mail]
                    'Get display value.
                    strResult = objControlType.ctlSmimeUntrustedMail.GetText

                Case CConst.TypeAdminSetting.ctlSmimeAutomaticObtain
                    '[Auto Matic Obtain]
                    'Get display value.
                    strResult = objControlType.ctlSmimeAutomaticObtain.GetText

                Case CConst.TypeAdminSetting.ctlSmimePrintInfomation
                    '[Print Infomation]
                    'Get display value.
                    strResult = objControlType.ctlSmimePrintInfomation.GetText

                Case CConst.TypeAdminSetting.ctlSmimeCheckCertificate
                    '[Check Certificate]
                    'Get display value.
                    strResult = objControlType.ctlSmimeCheckCertificate.GetText

            End Select
            objControlType = Nothing

            'Return result.
            Return strResult
        End Function

        ''' <summary>
        ''' Get Control.
        ''' </summary>
        ''' <param name="objControl">Control.</param>
        ''' <param name="enmType">Component type.</param>
        ''' <returns>Target Control.</returns>
        ''' <remarks>For TASK_PH6-1551 Sub-task 152</remarks>
        Public Shared Function GetControl(ByVal objControl As Control,
                                          ByVal enmType As CConst.TypeAdminSetting) As Control
            'Declare variable. Control type
            Dim objControlType As MfpSmimeSetting = GetControlType(objControl)

            ' Each case returns from inside the Select. Only Case Else reaches the end of the
            ' function.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlSmimeCondition
                    '[Condition]
                    Return objControlType.ctlSmimeCondition

                Case CConst.TypeAdminSetting.ctlSmimeEnable
                    '[Enable]
                    Return objControlType.ctlSmimeEnable

                Case CConst.TypeAdminSetting.ctlSmimeSignature
                    '[Signature]
                    Return objControlType.ctlSmimeSignature

                Case CConst.TypeAdminSetting.ctlSmimeEncryption
                    '[Encryption]
                    Return objControlType.ctlSmimeEncryption

                Case CConst.TypeAdminSetting.ctlSmimeUntrustedMail
                    '[Untrusted Mail]
                    Return objControlType.ctlSmimeUntrustedMail

                Case CConst.TypeAdminSetting.ctlSmimeAutomaticObtain
                    '[Auto Matic Obtain]
                    Return objControlType.ctlSmimeAutomaticObtain

                Case CConst.TypeAdminSetting.ctlSmimePrintInfomation
                    '[Print Infomation]
                    Return objControlType.ctlSmimePrintInfomation

                Case CConst.TypeAdminSetting.ctlSmimeCheckCertificate
                    '[Check Certificate]
                    Return objControlType.ctlSmimeCheckCertificate

                ' An unknown type gives Nothing rather than throwing, so callers must check the
                ' result before using it.
                Case Else
                    objControlType = Nothing
                    Return Nothing

            End Select
        End Function

        ''' <summary>
        ''' Check Visible of Control.
        ''' </summary>
        ''' <param name="objControl">Control Type.</param>
        ''' <param name="enmType">Type.</param>
        ''' <remarks>For TASK_PH6-1551 Sub-task 152</remarks>
        Public Shared Sub VisibleTargetPanel(ByVal objControl As Control,
                                             ByVal enmType As CConst.TypeAdminSetting)
            'Declare variable. SMime Setting.
            Dim objSmimeSetting As MfpSmimeSetting = GetControlType(objControl)

            'Visible Control.
            With objSmimeSetting
                ' This only ever sets Visible to True. Hiding is not done here, and an unlisted
                ' type leaves every control as it was.
                Select Case enmType
                    '[Condition]
                    Case CConst.TypeAdminSetting.ctlSmimeCondition
                        .ctlSmimeCondition.Visible = True
                        '[Enable]
                    Case CConst.TypeAdminSetting.ctlSmimeEnable
                        .ctlSmimeEnable.Visible = True
                        '[Signature]
                    Case CConst.TypeAdminSetting.ctlSmimeSignature
                        .ctlSmimeSignature.Visible = True
                        '[Encryption]
                    Case CConst.TypeAdminSetting.ctlSmimeEncryption
                        .ctlSmimeEncryption.Visible = True
                        '[Untrusted Mail]
                    Case CConst.TypeAdminSetting.ctlSmimeUntrustedMail
                        .ctlSmimeUntrustedMail.Visible = True
                        '[Auto Matic Obtain]
                    Case CConst.TypeAdminSetting.ctlSmimeAutomaticObtain
                        .ctlSmimeAutomaticObtain.Visible = True
                        '[Print Infomation]
                    Case CConst.TypeAdminSetting.ctlSmimePrintInfomation
                        .ctlSmimePrintInfomation.Visible = True
                        '[Check Certificate]
                    Case CConst.TypeAdminSetting.ctlSmimeCheckCertificate
                        .ctlSmimeCheckCertificate.Visible = True
                End Select
            End With

            'Clear.
            objSmimeSetting = Nothing
        End Sub

        ''' <summary>
        ''' Get Default Data
        ''' </summary>
        ''' <param name="objOriginalDeviceAdminSetting">Original Device Admin Setting Info.</param>
        ''' <param name="enmType">Component type.</param>
        ''' <param name="objControl">Control.</param>
        ''' <returns>Default value.</returns>
        Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As CDeviceAdminSetting,
                                              ByVal enmType As CConst.TypeAdminSetting,
                                              ByVal objControl As Control) As String

            'Declare variable smimeSetting.
            Dim smimeSetting As DataObjectV511s.Device.AdminSetting.Network.CSmimeSetting = Nothing

            'Declare variable result.
            Dim result As String = ""

            'Get Device Smime Setting Info.
            smimeSetting = objOriginalDeviceAdminSetting.NetworkSetting.Smime

            'Set smimeSetting value on result.
            Select Case enmType

                ' The flag settings are turned into text with ToString, while Signature and
                ' Encryption are returned as stored. The result is an empty string for any type
                ' not listed. This throws NullReferenceException if NetworkSetting or Smime is
                ' Nothing.
                Case CConst.TypeAdminSetting.ctlSmimeCondition
                    'Condition.
                    result = smimeSetting.IsCondition.ToString

                Case CConst.TypeAdminSetting.ctlSmimeEnable
                    'Enable.
                    result = smimeSetting.IsEnable.ToString

                Case CConst.TypeAdminSetting.ctlSmimeSignature
                    'Signature.
                    result = smimeSetting.Signature

                Case CConst.TypeAdminSetting.ctlSmimeEncryption
                    'Encryption.
                    result = smimeSetting.Encryption

                Case CConst.TypeAdminSetting.ctlSmimeUntrustedMail
                    'Untrusted mail.
                    result = smimeSetting.IsUntrustedMail.ToString

                Case CConst.TypeAdminSetting.ctlSmimeAutomaticObtain
                    'Automatic obtain.
                    result = smimeSetting.IsAutomaticObtain.ToString

                Case CConst.TypeAdminSetting.ctlSmimePrintInfomation
                    'Print infomation.
                    result = smimeSetting.IsPrintInfomation.ToString

                ' This is the only case that uses objControl. The control turns the four
                ' verification flags into one value, in the order ExpirationDate, KeyDirections,
                ' Chain, LapseConfirmation. This matches the order of the define items given in
                ' InitControl, and changing one order without the other would pair flags with the
                ' wrong items.
                Case CConst.TypeAdminSetting.ctlSmimeCheckCertificate
                    'Check certificate.
                    result = GetControlType(objControl).ctlSmimeCheckCertificate.CreateValueList(smimeSetting.VerificationStrength.IsExpirationDate,
                                                                                                smimeSetting.VerificationStrength.IsKeyDirections,
                                                                                                smimeSetting.VerificationStrength.IsChain,
                                                                                                smimeSetting.VerificationStrength.IsLapseConfirmation)

            End Select

            'Clean.
            smimeSetting = Nothing

            'Return result
            Return result
        End Function

        ''' <summary>
        ''' Get value SMime Setting from current Control.
        ''' </summary>
        ''' <param name="objControl">Device Admin Setting Control.</param>
        ''' <param name="objDeviceAdminSetting">Device Admin Setting Info.</param>
        Public Shared Sub GUIToObject(ByVal objControl As Control,
                                      ByRef objDeviceAdminSetting As CDeviceAdminSetting)

            'Get SMime Setting value to objDeviceAdminSetting object value.
            GetControlType(objControl).GUIToObject(objDeviceAdminSetting)

        End Sub

#End Region

    End Class

#End Region

End Namespace
