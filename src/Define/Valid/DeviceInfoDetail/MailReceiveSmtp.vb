' Checks a device's SMTP mail-receive network settings against a definition object, field by
' field, and reports which items fail. Valids walks the whole settings tree in a fixed order:
' top-level values, authentication, authentication methods, the admission and rejection domain
' filters, then the common values. It records every failure through setErrorItem into the shared
' Validater.ErrorLists and tags list-element failures with Validater.ErrorArrayPoint. The two
' Valid overloads check a single list element instead, stop at the first failing field, and report
' it through Validater.ErrorItem_MAIL_RECEIVE_SMTP rather than the error list. Every check goes
' through chkDefineItem, and a False result marks the item as invalid.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant.Fixed
Imports KMfpObjNS = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network
Imports KPrmObjNS = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter
Imports KDefObjNS = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DeviceInfoDetail
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Valid

Namespace Define.Valid.DeviceInfoDetail
    '-----------------------------------------------------------------------------
    '　クラス名  ：MailReceiveSmtp
    '                                                                  　    <VBP>
    '　機能概要  ：機能定義情報の妥当性をチェックするクラス
    '                                                                  　    </VBP>
    '　備　　考  ：
    '-----------------------------------------------------------------------------
    Public Class MailReceiveSmtp
        Inherits Check.CommonCheck

#Region "Public method"

        ''' <summary>
        ''' Collects all failures rather than stopping at the first: each failed check calls
        ''' setErrorItem and the walk continues. The result is False when Validater.ErrorLists holds
        ''' any entry at the end, which is why the list is cleared first; without the clear, errors
        ''' left by an earlier call would make a valid object fail. The authentication,
        ''' authentication-method, domain-filter and both domain objects are dereferenced with no
        ''' Nothing check, so callers must supply them populated; only the inner lists may be
        ''' Nothing.
        ''' </summary>
        Public Shared Function Valids( _
            ByVal objCheckObject As KMfpObjNS.CMailReceiveSmtp, _
            ByVal objDefObject As KDefObjNS.CMailReceiveSmtp) As Boolean

            ' エラー内容クリア
            Validater.ErrorLists.Clear()

            ' idx1 indexes the authentication-setting and admission-domain loops, idx3 the
            ' rejection-domain loop, and idx2 holds the current list's element count.
            Dim idx1, idx2, idx3 As Integer
            Dim obj As KMfpObjNS.CMailReceiveSmtp = objCheckObject


            ' 機種依存部分

            If Not chkDefineItem(obj.Enable, objDefObject.Enable) Then
                setErrorItem(MAIL_RECEIVE_SMTP.Enable)
            End If

            If Not chkDefineItem(obj.SslType, objDefObject.SslType) Then
                setErrorItem(MAIL_RECEIVE_SMTP.SslType)
            End If

            If Not chkDefineItem(obj.PortNo, objDefObject.PortNo) Then
                setErrorItem(MAIL_RECEIVE_SMTP.PortNo)
            End If

            If Not chkDefineItem(obj.SslPortNo, objDefObject.SslPortNo) Then
                setErrorItem(MAIL_RECEIVE_SMTP.SslPortNo)
            End If

            If Not chkDefineItem(obj.TimeOut, objDefObject.TimeOut) Then
                setErrorItem(MAIL_RECEIVE_SMTP.TimeOut)
            End If

            ' Authentication
            Dim objAuth As KPrmObjNS.CMailReceiveSmtpAuthentication = obj.MailReceiveSmtpAuthentication

            ' The device-side property is AuthenticationType while the definition side is
            ' Authentication.Type; the names differ but the code pairs them as one item.
            If Not chkDefineItem(objAuth.AuthenticationType, objDefObject.Authentication.Type) Then
                setErrorItem(MAIL_RECEIVE_SMTP.Authentication_Type)
            End If
            ' SmtpAuthSetting
            If objAuth.SmtpAuthSettingList Is Nothing Then
                ' A missing list is treated as a list of zero elements, so this passes only if
                ' chkDefineItem accepts "0" against the definition's ArraySize.
                If Not chkDefineItem("0", objDefObject.Authentication.SmtpAuthSettingList.ArraySize) Then
                    setErrorItem(MAIL_RECEIVE_SMTP.Authentication_AuthSettingList_ArraySize)
                End If
            Else
                ' The element count is checked as a string against ArraySize; for example, three
                ' settings send "3". The per-element checks below run only when this count passes,
                ' so a wrong-sized list yields a single ArraySize error and no element errors.
                idx2 = objAuth.SmtpAuthSettingList.Count
                If Not chkDefineItem(idx2.ToString(), objDefObject.Authentication.SmtpAuthSettingList.ArraySize) Then
                    setErrorItem(MAIL_RECEIVE_SMTP.Authentication_AuthSettingList_ArraySize)
                Else
                    Dim objSmtpAuthSet As KPrmObjNS.CMailReceiveSmtpAuthSetting
                    For idx1 = 0 To objAuth.SmtpAuthSettingList.Count - 1
                        objSmtpAuthSet = objAuth.SmtpAuthSettingList(idx1)

                        If Not chkDefineItem(objSmtpAuthSet.Index, objDefObject.Authentication.SmtpAuthSettingList.SmtpAuthSetting.Index) Then
                            ' ErrorArrayPoint is assigned before each element-level setErrorItem
                            ' so the zero-based position, e.g. 2 for the third setting, is already
                            ' in place when the error is recorded; it is assigned only on these
                            ' element paths.
                            Validater.ErrorArrayPoint = idx1
                            setErrorItem(MAIL_RECEIVE_SMTP.Authentication_AuthSettingList_AuthSetting_Index)
                        End If
                        ' User and Password are checked only when Entry passes its own check and
                        ' the element reports IsEntry; an element with a failing Entry or with
                        ' IsEntry False gets no User or Password errors.
                        If Not chkDefineItem(objSmtpAuthSet.Entry, objDefObject.Authentication.SmtpAuthSettingList.SmtpAuthSetting.Entry) Then
                            Validater.ErrorArrayPoint = idx1
                            setErrorItem(MAIL_RECEIVE_SMTP.Authentication_AuthSettingList_AuthSetting_Entry)
                        ElseIf objSmtpAuthSet.IsEntry Then
                            If Not chkDefineItem(objSmtpAuthSet.User, objDefObject.Authentication.SmtpAuthSettingList.SmtpAuthSetting.User) Then
                                Validater.ErrorArrayPoint = idx1
                                setErrorItem(MAIL_RECEIVE_SMTP.Authentication_AuthSettingList_AuthSetting_User)
                            End If
                            If Not chkDefineItem(objSmtpAuthSet.Password, objDefObject.Authentication.SmtpAuthSettingList.SmtpAuthSetting.Password) Then
                                Validater.ErrorArrayPoint = idx1
                                setErrorItem(MAIL_RECEIVE_SMTP.Authentication_AuthSettingList_AuthSetting_Password)
                            End If
                        End If

                        objSmtpAuthSet = Nothing
                    Next
                End If
            End If

            ' AuthenticationMethod
            Dim objAuthMethod As KPrmObjNS.CMailReceiveSmtpAuthenticationMethod = objAuth.AuthenticationMethod

            ' Each of the four authentication methods is checked independently, so several method
            ' errors can be recorded in one call.
            If Not chkDefineItem(objAuthMethod.LoginUse, objDefObject.Authentication.AuthenticationMethod.Login) Then
                setErrorItem(MAIL_RECEIVE_SMTP.Authentication_AuthenticationMethod_Login)
            End If
            If Not chkDefineItem(objAuthMethod.PlainUse, objDefObject.Authentication.AuthenticationMethod.Plain) Then
                setErrorItem(MAIL_RECEIVE_SMTP.Authentication_AuthenticationMethod_Plain)
            End If
            If Not chkDefineItem(objAuthMethod.CramMd5Use, objDefObject.Authentication.AuthenticationMethod.CramMd5) Then
                setErrorItem(MAIL_RECEIVE_SMTP.Authentication_AuthenticationMethod_CramMd5)
            End If
            If Not chkDefineItem(objAuthMethod.DigestMd5Use, objDefObject.Authentication.AuthenticationMethod.DigestMd5) Then
                setErrorItem(MAIL_RECEIVE_SMTP.Authentication_AuthenticationMethod_DigestMd5)
            End If

            objAuthMethod = Nothing
            objAuth = Nothing


            ' DomainFilter
            Dim objDomainFilter As KPrmObjNS.CMailReceiveSmtpDomainFilter = obj.DomainFilter

            ' designate
            Dim objDomain As KPrmObjNS.CMailReceiveSmtpDomain = objDomainFilter.AdmissionDomain

            ' The admission (designate) filter is checked first; its Enable flag is checked even
            ' when its list is Nothing.
            If Not chkDefineItem(objDomain.Enable, objDefObject.DomainFilter.AdmissionDomain.Enable) Then
                setErrorItem(MAIL_RECEIVE_SMTP.DomainFilter_AdmissionDomain_Enable)
            End If
            ' DomainInfoList
            Dim objDomainInfo As KPrmObjNS.CMailReceiveSmtpDomainInfo
            ' Same Nothing-as-zero rule and count-before-elements order as the authentication list
            ' above.
            If objDomain.DomainInfoList Is Nothing Then
                If Not chkDefineItem("0", objDefObject.DomainFilter.AdmissionDomain.DomainInfoList.ArraySize) Then
                    setErrorItem(MAIL_RECEIVE_SMTP.DomainFilter_AdmissionDomain_DomainInfoList_ArraySize)
                End If
            Else
                idx2 = objDomain.DomainInfoList.Count
                If Not chkDefineItem(idx2.ToString(), objDefObject.DomainFilter.AdmissionDomain.DomainInfoList.ArraySize) Then
                    setErrorItem(MAIL_RECEIVE_SMTP.DomainFilter_AdmissionDomain_DomainInfoList_ArraySize)
                Else
                    For idx1 = 0 To objDomain.DomainInfoList.Count - 1
                        objDomainInfo = objDomain.DomainInfoList(idx1)

                        ' Unlike authentication settings, all three domain fields are checked for
                        ' each element regardless of Entry, so one element can add up to three
                        ' errors, each tagged with the same idx1.
                        If Not chkDefineItem(objDomainInfo.Index, objDefObject.DomainFilter.AdmissionDomain.DomainInfoList.DomainInfo.Index) Then
                            Validater.ErrorArrayPoint = idx1
                            setErrorItem(MAIL_RECEIVE_SMTP.DomainFilter_AdmissionDomain_DomainInfoList_DomainInfo_Index)
                        End If
                        If Not chkDefineItem(objDomainInfo.Entry, objDefObject.DomainFilter.AdmissionDomain.DomainInfoList.DomainInfo.Entry) Then
                            Validater.ErrorArrayPoint = idx1
                            setErrorItem(MAIL_RECEIVE_SMTP.DomainFilter_AdmissionDomain_DomainInfoList_DomainInfo_Entry)
                        End If
                        If Not chkDefineItem(objDomainInfo.Domain, objDefObject.DomainFilter.AdmissionDomain.DomainInfoList.DomainInfo.DomainName) Then
                            Validater.ErrorArrayPoint = idx1
                            setErrorItem(MAIL_RECEIVE_SMTP.DomainFilter_AdmissionDomain_DomainInfoList_DomainInfo_Domain)
                        End If

                        objDomainInfo = Nothing
                    Next
                End If
            End If

            ' objDomain is reused for the rejection filter, which has the same shape as the
            ' admission filter but is checked against the RejectionDomain definitions and its own
            ' error codes.
            objDomain = Nothing

            ' reject
            objDomain = objDomainFilter.RejectionDomain

            If Not chkDefineItem(objDomain.Enable, objDefObject.DomainFilter.RejectionDomain.Enable) Then
                setErrorItem(MAIL_RECEIVE_SMTP.DomainFilter_RejectionDomain_Enable)
            End If

            ' DomainInfoList
            ' reject
            If objDomain.DomainInfoList Is Nothing Then
                If Not chkDefineItem("0", objDefObject.DomainFilter.RejectionDomain.DomainInfoList.ArraySize) Then
                    setErrorItem(MAIL_RECEIVE_SMTP.DomainFilter_RejectionDomain_DomainInfoList_ArraySize)
                End If
            Else
                idx2 = objDomain.DomainInfoList.Count
                If Not chkDefineItem(idx2.ToString(), objDefObject.DomainFilter.RejectionDomain.DomainInfoList.ArraySize) Then
                    setErrorItem(MAIL_RECEIVE_SMTP.DomainFilter_RejectionDomain_DomainInfoList_ArraySize)
                Else
                    ' Uses idx3 and a loop-local variable, but otherwise follows the admission
                    ' loop exactly, including tagging each error with the element position.
                    For idx3 = 0 To objDomain.DomainInfoList.Count - 1
                        Dim objDI As KPrmObjNS.CMailReceiveSmtpDomainInfo _
                            = objDomain.DomainInfoList(idx3)

                        If Not chkDefineItem(objDI.Index, objDefObject.DomainFilter.RejectionDomain.DomainInfoList.DomainInfo.Index) Then
                            Validater.ErrorArrayPoint = idx3
                            setErrorItem(MAIL_RECEIVE_SMTP.DomainFilter_RejectionDomain_DomainInfoList_DomainInfo_Index)
                        End If
                        If Not chkDefineItem(objDI.Entry, objDefObject.DomainFilter.RejectionDomain.DomainInfoList.DomainInfo.Entry) Then
                            Validater.ErrorArrayPoint = idx3
                            setErrorItem(MAIL_RECEIVE_SMTP.DomainFilter_RejectionDomain_DomainInfoList_DomainInfo_Entry)
                        End If
                        If Not chkDefineItem(objDI.Domain, objDefObject.DomainFilter.RejectionDomain.DomainInfoList.DomainInfo.DomainName) Then
                            Validater.ErrorArrayPoint = idx3
                            setErrorItem(MAIL_RECEIVE_SMTP.DomainFilter_RejectionDomain_DomainInfoList_DomainInfo_Domain)
                        End If

                        objDI = Nothing
                    Next
                End If
            End If

            objDomain = Nothing
            objDomainFilter = Nothing


            ' 共通部分
            If Not chkDefineItem(obj.DsnResult, objDefObject.DsnResult) Then
                ' The common values are checked last, after the model-dependent part; since every
                ' failure is collected, their order does not change the result, only their place
                ' in the error list.
                setErrorItem(MAIL_RECEIVE_SMTP.DsnResult)
            End If
            If Not chkDefineItem(obj.MaxConnectCount, objDefObject.MaxConnectCount) Then
                setErrorItem(MAIL_RECEIVE_SMTP.MaxConnectCount)
            End If


            obj = Nothing

            ' Count reflects only what this call recorded, because the list was cleared on entry.
            If Validater.ErrorLists.Count > 0 Then
                Return False
            End If

            Return True
        End Function

        ''' <summary>
        ''' Checks one authentication-setting element on its own and stops at the first failing
        ''' field. The failure is reported by storing a single code in
        ''' Validater.ErrorItem_MAIL_RECEIVE_SMTP; ErrorLists and ErrorArrayPoint are left
        ''' untouched, so callers must read that property rather than the list.
        ''' </summary>
        Public Shared Function Valid(ByVal objCheckObject As KPrmObjNS.CMailReceiveSmtpAuthSetting, _
                                     ByVal objDefObject As KDefObjNS.CMailReceiveSmtp) As Boolean

            Dim objCheck As KPrmObjNS.CMailReceiveSmtpAuthSetting = objCheckObject

            ' Fields are checked in the order Index, Entry, User, Password; the earliest failure
            ' decides the reported code and later fields are not examined.
            If Not chkDefineItem(objCheck.Index, objDefObject.Authentication.SmtpAuthSettingList.SmtpAuthSetting.Index) Then
                Validater.ErrorItem_MAIL_RECEIVE_SMTP = MAIL_RECEIVE_SMTP.Authentication_AuthSettingList_AuthSetting_Index
                Return False
            End If
            If Not chkDefineItem(objCheck.Entry, objDefObject.Authentication.SmtpAuthSettingList.SmtpAuthSetting.Entry) Then
                Validater.ErrorItem_MAIL_RECEIVE_SMTP = MAIL_RECEIVE_SMTP.Authentication_AuthSettingList_AuthSetting_Entry
                Return False
            End If
            ' User and Password are checked here whatever the Entry value, unlike the
            ' IsEntry-gated checks in Valids, so an element that Valids accepts can still fail
            ' here.
            If Not chkDefineItem(objCheck.User, objDefObject.Authentication.SmtpAuthSettingList.SmtpAuthSetting.User) Then
                Validater.ErrorItem_MAIL_RECEIVE_SMTP = MAIL_RECEIVE_SMTP.Authentication_AuthSettingList_AuthSetting_User
                Return False
            End If
            If Not chkDefineItem(objCheck.Password, objDefObject.Authentication.SmtpAuthSettingList.SmtpAuthSetting.Password) Then
                Validater.ErrorItem_MAIL_RECEIVE_SMTP = MAIL_RECEIVE_SMTP.Authentication_AuthSettingList_AuthSetting_Password
                Return False
            End If

            objCheck = Nothing
            Return True
        End Function

        ''' <summary>
        ''' Checks one domain-info element, stopping at the first failure and reporting it through
        ''' ErrorItem_MAIL_RECEIVE_SMTP. It compares only against the AdmissionDomain definition and
        ''' uses admission error codes, whichever filter list the element comes from.
        ''' </summary>
        Public Shared Function Valid(ByVal objCheckObject As KPrmObjNS.CMailReceiveSmtpDomainInfo, _
                                     ByVal objDefObject As KDefObjNS.CMailReceiveSmtp) As Boolean

            Dim objCheck As KPrmObjNS.CMailReceiveSmtpDomainInfo = objCheckObject

            ' The order Index, Entry, Domain decides which code is reported when several fields
            ' fail: a failing Index hides errors in the other two.
            If Not chkDefineItem(objCheck.Index, objDefObject.DomainFilter.AdmissionDomain.DomainInfoList.DomainInfo.Index) Then
                Validater.ErrorItem_MAIL_RECEIVE_SMTP = MAIL_RECEIVE_SMTP.DomainFilter_AdmissionDomain_DomainInfoList_DomainInfo_Index
                Return False
            End If
            If Not chkDefineItem(objCheck.Entry, objDefObject.DomainFilter.AdmissionDomain.DomainInfoList.DomainInfo.Entry) Then
                Validater.ErrorItem_MAIL_RECEIVE_SMTP = MAIL_RECEIVE_SMTP.DomainFilter_AdmissionDomain_DomainInfoList_DomainInfo_Entry
                Return False
            End If
            If Not chkDefineItem(objCheck.Domain, objDefObject.DomainFilter.AdmissionDomain.DomainInfoList.DomainInfo.DomainName) Then
                Validater.ErrorItem_MAIL_RECEIVE_SMTP = MAIL_RECEIVE_SMTP.DomainFilter_AdmissionDomain_DomainInfoList_DomainInfo_Domain
                Return False
            End If

            objCheck = Nothing
            Return True
        End Function

#End Region

    End Class

End Namespace
