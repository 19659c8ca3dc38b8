' Validates a device's mail-sending network settings against a definition object, one item at a
' time. Each setting on the checked object is paired with the definition item of the same name and
' passed to chkDefineItem, inherited from CommonCheck. Each failed check calls setErrorItem with a
' MAIL_SEND key naming the item, and checking continues, so one call can report many items.
' Several items are checked only when a switch or mode on the checked object makes them relevant.
' The shared Validater.ErrorLists is cleared first and its count decides the result, so a caller
' must read the errors before the next validation clears them.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant.Fixed
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Valid.Check

Namespace Define.Valid.DeviceInfoDetail
    ''' <summary>
    ''' メールサーバーの検証
    ''' </summary>
    Public Class MailSend
        Inherits CommonCheck
        ''' <summary>
        ''' Returns True when Validater.ErrorLists is empty after all checks and False otherwise.
        ''' Every applicable item is checked even after an earlier failure, so the error list can
        ''' name several items for one call.
        ''' </summary>
        Public Shared Function Valids(ByVal objCheckObject As DataObjectV511s.Device.AdminSetting.Network.CMailSend, _
                                      ByVal objDefObject As Define.Objects.DeviceInfoDetail.CMailSend) As Boolean

            ' Clearing here drops errors left by any earlier validation that shares Validater, so
            ' the count tested at the end reflects only this call.
            Validater.ErrorLists.Clear()

            With objCheckObject
                ' The Enable value itself is always checked, even when sending is off; only the
                ' items that depend on it are skipped below.
                If chkDefineItem(.Enable, objDefObject.Enable) = False Then
                    'エラーの場合登録
                    setErrorItem(MAIL_SEND.Enable)
                End If
                'メール送信がenable（許可）の場合
                If .IsEnable = True Then
                    ' ScanSending, StatusNotify and TotalCounterNotify are checked only while
                    ' IsEnable is True; with sending disabled, whatever they hold is not reported.
                    If chkDefineItem(.ScanSending, objDefObject.ScanSending) = False Then
                        'エラーの場合登録
                        setErrorItem(MAIL_SEND.ScanSending)
                    End If
                    If chkDefineItem(.StatusNotify, objDefObject.StatusNotify) = False Then
                        'エラーの場合登録
                        setErrorItem(MAIL_SEND.StatusNotify)
                    End If
                    If chkDefineItem(.TotalCounterNotify, objDefObject.TotalCounterNotify) = False Then
                        'エラーの場合登録
                        setErrorItem(MAIL_SEND.TotalCounterNotify)
                    End If
                End If
                ' Server address, port, sender, reply-to and encryption items are checked whether
                ' or not sending is enabled.
                If chkDefineItem(.ServerAddress, objDefObject.ServerAddress) = False Then
                    'エラーの場合登録
                    setErrorItem(MAIL_SEND.ServerAddress)
                End If
                If chkDefineItem(.PortNo, objDefObject.PortNo) = False Then
                    'エラーの場合登録
                    setErrorItem(MAIL_SEND.PortNo)
                End If
                If chkDefineItem(.From, objDefObject.From) = False Then
                    'エラーの場合登録
                    setErrorItem(MAIL_SEND.From)
                End If
                If chkDefineItem(.ReplyTo, objDefObject.ReplyTo) = False Then
                    'エラーの場合登録
                    setErrorItem(MAIL_SEND.ReplyTo)
                End If
                If chkDefineItem(.EncryptionSetting, objDefObject.EncryptionSetting) = False Then
                    'エラーの場合登録
                    setErrorItem(MAIL_SEND.EncryptionSetting)
                End If
                ' The five certificate-verification items are read through VerificationStrength on
                ' both objects, so both must carry that sub-object or the member access fails
                ' before any check runs.
                If chkDefineItem(.VerificationStrength.ExpirationDate, objDefObject.VerificationStrength.ExpirationDate) = False Then
                    'エラーの場合登録
                    setErrorItem(MAIL_SEND.ExpirationDate)
                End If
                If chkDefineItem(.VerificationStrength.CN, objDefObject.VerificationStrength.CN) = False Then
                    'エラーの場合登録
                    setErrorItem(MAIL_SEND.CN)
                End If
                If chkDefineItem(.VerificationStrength.KeyDirections, objDefObject.VerificationStrength.KeyDirections) = False Then
                    'エラーの場合登録
                    setErrorItem(MAIL_SEND.KeyDirections)
                End If
                If chkDefineItem(.VerificationStrength.Chain, objDefObject.VerificationStrength.Chain) = False Then
                    'エラーの場合登録
                    setErrorItem(MAIL_SEND.Chain)
                End If
                If chkDefineItem(.VerificationStrength.LapseConfirmation, objDefObject.VerificationStrength.LapseConfirmation) = False Then
                    'エラーの場合登録
                    setErrorItem(MAIL_SEND.LapseConfirmation)
                End If
                ' SslTslPortNo is checked only when EncryptionSetting is exactly "UserSslTsl";
                ' with any other encryption setting the SSL/TLS port value is never checked.
                If .EncryptionSetting = "UserSslTsl" Then
                    If chkDefineItem(.SslTslPortNo, objDefObject.SslTslPortNo) = False Then
                        'エラーの場合登録
                        setErrorItem(MAIL_SEND.SslTslPortNo)
                    End If
                End If
                With .Authentication
                    ' Inside this With block the leading dot refers to the checked object's
                    ' Authentication, while the definition side is still reached through
                    ' objDefObject.
                    If chkDefineItem(.Type, objDefObject.Authentication.Type) = False Then
                        'エラーの場合登録
                        setErrorItem(MAIL_SEND.Authentication_Type)
                    End If
                    '※両方（Both） or （PopBeforeSmtp）
                    If .Type = "Both" OrElse .Type = "PopBeforeSmtp" Then
                        ' The authentication type selects the sub-settings to check: "Both" checks
                        ' the POP-before-SMTP setting and the SMTP auth block, "PopBeforeSmtp"
                        ' checks only the first, "SmtpAuthentication" only the second, and any
                        ' other value checks neither.
                        If chkDefineItem(.PopBeforeSmtpSetting, objDefObject.Authentication.PopBeforeSmtpSetting) = False Then
                            'エラーの場合登録
                            setErrorItem(MAIL_SEND.Authentication_PopBeforeSmtpSetting)
                        End If
                    End If
                    If .Type = "Both" OrElse .Type = "SmtpAuthentication" Then
                        With .SmtpAuthSetting
                            If chkDefineItem(.User, objDefObject.Authentication.SmtpAuthSetting.User) = False Then
                                'エラーの場合登録
                                setErrorItem(MAIL_SEND.Authentication_SmtpAuthSetting_User)
                            End If
                            ' The password is checked only when IsPasswordEnable is True, while
                            ' user and realm are always checked once SMTP authentication applies.
                            If .IsPasswordEnable Then
                                If chkDefineItem(.Password, objDefObject.Authentication.SmtpAuthSetting.Password) = False Then
                                    'エラーの場合登録
                                    setErrorItem(MAIL_SEND.Authentication_SmtpAuthSetting_Password)
                                End If
                            End If
                            If chkDefineItem(.Realm, objDefObject.Authentication.SmtpAuthSetting.Realm) = False Then
                                'エラーの場合登録
                                setErrorItem(MAIL_SEND.Authentication_SmtpAuthSetting_Realm)
                            End If
                        End With
                    End If
                End With
                ' TimeOut follows the authentication block but depends on no switch, so it is
                ' always checked.
                If chkDefineItem(.TimeOut, objDefObject.TimeOut) = False Then
                    'エラーの場合登録
                    setErrorItem(MAIL_SEND.TimeOut)
                End If
                With .ServerLimit
                    If chkDefineItem(.Enable, objDefObject.ServerLimit.Enable) = False Then
                        'エラーの場合登録
                        setErrorItem(MAIL_SEND.ServerLimit_Enable)
                    End If
                    '宛先にメール送信容量制限がenableの場合
                    If .IsEnable = True Then
                        ' LimitSize is checked only with the server limit enabled, and
                        ' DivisionSize below only with binary division enabled; each of the two
                        ' Enable flags is checked either way.
                        If chkDefineItem(.LimitSize, objDefObject.ServerLimit.LimitSize) = False Then
                            'エラーの場合登録
                            setErrorItem(MAIL_SEND.ServerLimit_LimitSize)
                        End If
                    End If
                End With
                With .BinaryDivision
                    If chkDefineItem(.Enable, objDefObject.BinaryDivision.Enable) = False Then
                        'エラーの場合登録
                        setErrorItem(MAIL_SEND.BinaryDivision_Enable)
                    End If
                    '宛先にバイナリー分割がenableの場合
                    If .IsEnable = True Then
                        If chkDefineItem(.DivisionSize, objDefObject.BinaryDivision.DivisionSize) = False Then
                            'エラーの場合登録
                            setErrorItem(MAIL_SEND.BinaryDivision_DivisionSize)
                        End If
                    End If
                End With
            End With
            ' The result depends only on the shared list's count, not on the individual check
            ' results, so any entry that reached the list during this call makes it False.
            If Validater.ErrorLists.Count > 0 Then
                Return False
            End If
            Return True
        End Function
    End Class
End Namespace
