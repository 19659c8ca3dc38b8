' Checks WebDAV client settings against a definition object: the enable flag, the proxy address,
' port and credentials, the timeout, the certificate character set and the certificate
' verification options. Failures collect in the shared Validater.ErrorLists, and the call succeeds
' only if that list stays empty. The proxy address must also be empty, an IPv4 address, an IPv6
' address (full or with one "::"), or a dotted domain name; checkHostName tries these forms in
' that order. For IPv6, "::" is expanded with "0000" groups, each group is zero-padded by
' SetNotOmittingIpV6AddressEx, and the result must match eight four-digit hex groups.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Valid.Check

Namespace Define.Valid.DeviceInfoDetail

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     WebDav Valid Class</summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' --------------------------------------------------------------------------------
    Public Class WebDav
        Inherits Check.CommonCheck

#Region "Constant"

        ''' <summary>
        ''' Each octet is one to three digits up to 255, and leading zeros such as "01" or "001" are
        ''' allowed; callers add ^ and $ so the whole string must be four octets.
        ''' </summary>
        Private Const REGREX_IPV4_STRING As String = "(\d|[01]?\d\d|2[0-4]\d|25[0-5])\.(\d|[01]?\d\d|2[0-4]\d|25[0-5])\.(\d|[01]?\d\d|2[0-4]\d|25[0-5])\.(\d|[01]?\d\d|2[0-4]\d|25[0-5])"
        ''' <summary>
        ''' This matches only a fully expanded address, exactly eight groups of four hex digits,
        ''' which is why checkIPv6 pads and expands before applying it.
        ''' </summary>
        Private Const REGREX_IPV6_STRING As String = "[A-Fa-f0-9]{4}\:[A-Fa-f0-9]{4}\:[A-Fa-f0-9]{4}\:[A-Fa-f0-9]{4}\:[A-Fa-f0-9]{4}\:[A-Fa-f0-9]{4}\:[A-Fa-f0-9]{4}\:[A-Fa-f0-9]{4}"
        ''' <summary>
        ''' A single label of letters, digits and hyphens, at most 63 characters; the hyphen
        ''' placement rules are enforced separately in IsDomainCheck.
        ''' </summary>
        Private Const REGREX_DOMAIN_STRING As String = "[0-9A-Za-z\-]{0,63}"
        ''' <summary>
        ''' Before splitting, "::" is replaced by the "-" marker, so Split can separate the halves
        ''' before and after the compressed run.
        ''' </summary>
        Private Const IPV6_OMIT_STRING As String = "::"
        Private Const FORMAT_STRING As String = "0000"

        Private Const REPLACE_STRING As String = "-"
        Private Const SPLIT_STRING As String = ":"

        Private Const SPLIT_DOMAIN As String = "."
        Private Const DOMAIN_HAIFUN As String = "-"

        ''' <summary>
        ''' This is the hex-digit width of one IPv6 group, and short groups are left-padded to it.
        ''' </summary>
        Private Const ELEMENT_LENGTH As Integer = 4
        Private Const MINUS_NUM As Integer = 4
        ''' <summary>
        ''' A full IPv6 address has eight groups; both the uncompressed count and the number of zero
        ''' groups to insert are measured against this.
        ''' </summary>
        Private Const ELEMENT_NUM As Integer = 8

        ''' <summary>
        ''' 15 is the longest dotted IPv4 form, four three-digit octets plus three dots.
        ''' </summary>
        Private Const DEF_IPV4_LENGTH As Integer = 15
        ''' <summary>
        ''' 39 is eight four-digit groups plus seven colons, the longest IPv6 text accepted before
        ''' the regex check.
        ''' </summary>
        Private Const DEF_IPV6_LENGTH As Integer = 39
        ''' <summary>
        ''' The whole domain name may be at most 255 characters, and each dot-separated label at
        ''' most 63.
        ''' </summary>
        Private Const DEF_DOMAIN_LENGTH As Integer = 255
        Private Const DEF_DOMAIN_LABEL_LEN As Integer = 63

#End Region

        ''' --------------------------------------------------------------------------------
        ''' <summary>
        '''     Valids in process</summary>
        ''' <param name="objCheckObject">Check object</param>
        ''' <param name="objDefObject">Device information value object</param>
        ''' <returns>
        ''' True when no error was found
        ''' </returns>
        ''' <remarks>
        ''' </remarks>
        ''' <history>
        ''' </history>
        ''' --------------------------------------------------------------------------------
        Public Shared Function Valids(ByVal objCheckObject As DataObjectV511s.Device.AdminSetting.Network.CWebDavSetting, _
                                      ByVal objDefObject As Objects.DeviceInfoDetail.CWebDavSetting) As Boolean
            ' ErrorLists is shared, so it must be cleared before any check or stale items from
            ' another validator would force False.
            Validater.ErrorLists.Clear()

            With objCheckObject
                If Not CommonCheck.chkDefineItem(.Enable, objDefObject.Enable) Then CommonCheck.setErrorItem(Constant.Fixed.WEBDAV.Enable)
                If Not CommonCheck.chkDefineItem(.Proxy.ServerAddress, objDefObject.Proxy.ServerAddress) Then CommonCheck.setErrorItem(Constant.Fixed.WEBDAV.Proxy_ServerAddress)
                ' Passing the definition check is not enough; the address must also parse as a
                ' host. Both checks record the same Proxy_ServerAddress item, and checkHostName
                ' reads Length, so ServerAddress is expected to be non-Nothing.
                If Not checkHostName(.Proxy.ServerAddress) Then CommonCheck.setErrorItem(Constant.Fixed.WEBDAV.Proxy_ServerAddress)
                If Not CommonCheck.chkDefineItem(.Proxy.PortNo, objDefObject.Proxy.PortNo) Then CommonCheck.setErrorItem(Constant.Fixed.WEBDAV.Proxy_PortNo)
                If Not CommonCheck.chkDefineItem(.Proxy.UserName, objDefObject.Proxy.UserName) Then CommonCheck.setErrorItem(Constant.Fixed.WEBDAV.Proxy_UserName)
                If Not CommonCheck.chkDefineItem(.Proxy.Password, objDefObject.Proxy.Password) Then CommonCheck.setErrorItem(Constant.Fixed.WEBDAV.Proxy_Password)
                If Not CommonCheck.chkDefineItem(.TimeOut, objDefObject.TimeOut) Then CommonCheck.setErrorItem(Constant.Fixed.WEBDAV.TimeOut)
                If Not CommonCheck.chkDefineItem(.CertificationCharSet, objDefObject.CertificationCharSet) Then CommonCheck.setErrorItem(Constant.Fixed.WEBDAV.CertificationCharSet)

                ' These five checks cover the certificate verification options held in the
                ' VerificationStrength sub-object.
                If Not CommonCheck.chkDefineItem(.VerificationStrength.ExpirationDate, objDefObject.VerificationStrength.ExpirationDate) Then CommonCheck.setErrorItem(Constant.Fixed.WEBDAV.ExpirationDate)
                If Not CommonCheck.chkDefineItem(.VerificationStrength.CN, objDefObject.VerificationStrength.CN) Then CommonCheck.setErrorItem(Constant.Fixed.WEBDAV.CN)
                If Not CommonCheck.chkDefineItem(.VerificationStrength.KeyDirections, objDefObject.VerificationStrength.KeyDirections) Then CommonCheck.setErrorItem(Constant.Fixed.WEBDAV.KeyDirections)
                If Not CommonCheck.chkDefineItem(.VerificationStrength.Chain, objDefObject.VerificationStrength.Chain) Then CommonCheck.setErrorItem(Constant.Fixed.WEBDAV.Chain)
                If Not CommonCheck.chkDefineItem(.VerificationStrength.LapseConfirmation, objDefObject.VerificationStrength.LapseConfirmation) Then CommonCheck.setErrorItem(Constant.Fixed.WEBDAV.LapseConfirmation)

            End With

            If Validater.ErrorLists.Count > 0 Then
                Return False
            End If
            Return True
        End Function

#Region "Function"

        '''----------------------------------------------------------------------------------
        ''' <summary>
        '''     checkHostName</summary>
        ''' <param name="strHost">host name</param>
        ''' <returns>
        '''     True: right host name</returns>
        ''' <remarks>
        '''----------------------------------------------------------------------------------
        Private Shared Function checkHostName(ByVal strHost As String) As Boolean

            ' An empty address counts as "not set" and is accepted without any format check.
            If strHost.Length < 1 Then Return True

            ' check string lenth and ipv4 
            If strHost.Length <= DEF_IPV4_LENGTH AndAlso checkIPv4(strHost) Then Return True

            ' chckc string lengnth and ipv6 
            If strHost.Length <= DEF_IPV6_LENGTH AndAlso checkIPv6(strHost) Then Return True

            ' check  domain 
            If checkDomain(strHost) Then Return True

            ' The text failed the length-gated IPv4 and IPv6 checks and the domain check.
            Return False
        End Function

        '''----------------------------------------------------------------------------------
        ''' <summary>
        '''     checkIPv4</summary>
        ''' <param name="strIpadress">ip adress</param>
        ''' <returns>
        '''     True: right host name</returns>
        ''' <remarks>
        '''----------------------------------------------------------------------------------
        Private Shared Function checkIPv4(ByVal strIpadress As String) As Boolean

            ' Both patterns below must match. Each mismatch only clears the flag, so both are
            ' always evaluated unless one throws.
            Dim bResult As Boolean = True

            Try
                If Not (System.Text.RegularExpressions.Regex.IsMatch(strIpadress, "^" + REGREX_IPV4_STRING + "$")) Then
                    bResult = False
                End If

                'IPAdressCheck
                If Not (System.Text.RegularExpressions.Regex.IsMatch(strIpadress, "^[0-9.]+$")) Then
                    bResult = False
                End If

            Catch ex As System.Exception
                ' Regex.IsMatch throws on a Nothing input, and any such exception is reported as
                ' "not IPv4" rather than propagated.
                bResult = False
                Return bResult
            End Try

            Return bResult
        End Function

        '''----------------------------------------------------------------------------------
        ''' <summary>
        '''     checkIPv6</summary>
        ''' <param name="strIpadress">ip adress</param>
        ''' <returns>
        '''     True: right host name</returns>
        ''' <remarks>
        '''----------------------------------------------------------------------------------
        Private Shared Function checkIPv6(ByVal strIpadress As String) As Boolean
            ' IPv6でもドメイン名が設定された場合、失敗とする
            If strIpadress.IndexOf(DOMAIN_HAIFUN) >= 0 OrElse (strIpadress.IndexOf(SPLIT_DOMAIN)) > 0 Then
                ' A "-" would clash with the marker that later stands for "::", and a dot after
                ' the first character means IPv4 or a domain, so either one rejects here.
                Return False
            End If
            Dim iMinusNo As Integer '省略していないアドレスの要素数
            Dim iLength As Integer '符字数

            'IPアドレスの文字列をアドレス長に変換。
            '符字数が8でない場合（::を含んでいない場合）はfalse

            ' ::::と設定した場合は　unlike false　true
            If strIpadress.Replace(":::", "-").IndexOf(DOMAIN_HAIFUN) >= 0 Then
                ' Any run of three or more colons, such as "1:::2", becomes "-" after this replace
                ' and is rejected.
                Return False
            End If
            ' For example, "fe80::1" becomes "fe80-1". Two "::" runs give two markers, so Split
            ' returns three parts and the address is rejected below.
            strIpadress = strIpadress.Replace(IPV6_OMIT_STRING, REPLACE_STRING)

            ' Invalide start or end with ":"
            If strIpadress.Substring(0, 1) = SPLIT_STRING OrElse strIpadress.Substring(strIpadress.Length - 1, 1) = SPLIT_STRING Then
                ' A lone leading or trailing colon, such as ":1:2" or "1:2:", is rejected. A
                ' leading or trailing "::" has already become "-", so "::1" passes this test.
                Return False
            End If

            'IPアドレスを構成する各段の数字の符字数と0補完値を設定する
            Dim sHaifun() As String = strIpadress.Split(REPLACE_STRING)
            Dim sResult As String = ""

            'アドレスの段数をセット
            Dim len As Integer = sHaifun.Length

            'HaifunNoが1の場合（::が含まれていない場合）はすべてセット
            'HaifunNoが2の場合（::前後にアドレスが含まれている場合）は first から後ろに、second から前にセットする。
            'それ以外の場合（2つ以上含まれる場合）はエラーとする

            If len = 1 Then
                sResult = ""
                ' Without "::", all eight groups must be written out; for example, "1:2:3:4:5:6:7"
                ' counts 7 and fails.
                iLength = SetNotOmittingIpV6AddressEx(strIpadress, sResult)
                If iLength <> ELEMENT_NUM Then
                    Return False
                End If

            ElseIf len = 2 Then
                Dim sRetVal1 As String = ""
                Dim sRetVal2 As String = ""

                ' Each half is padded separately. An empty half, as in "::1" or "fe80::", returns
                ' 0 groups and an empty string.
                Dim iMinusNo1 As Integer = SetNotOmittingIpV6AddressEx(sHaifun(0), sRetVal1)
                Dim iMinusNo2 As Integer = SetNotOmittingIpV6AddressEx(sHaifun(1), sRetVal2)

                ' This is how many zero groups "::" stands for. For example, with "fe80::1" each
                ' half has one group, so 8 - (1 + 1) = 6 groups of "0000" are inserted.
                iMinusNo = ELEMENT_NUM - (iMinusNo1 + iMinusNo2) '現在の要素数
                ' If the halves already hold eight or more groups, as in "1:2:3:4::5:6:7:8", "::"
                ' would stand for nothing, so the address is rejected.
                If iMinusNo < 1 Then
                    Return False
                End If
                ' The result is the left half, then the inserted "0000" groups joined by colons.
                ' An empty left half makes the first zero group the start of the string.
                sResult = sRetVal1
                For iLength = 0 To iMinusNo - 1
                    If sResult <> "" Then
                        sResult = sResult & ":" & FORMAT_STRING
                    Else
                        sResult = FORMAT_STRING
                    End If
                Next

                ' The right half is appended only if it is present; for example, "fe80::" ends
                ' with seven "0000" groups and no trailing colon.
                If sRetVal2 <> "" Then
                    sResult = sResult & ":" & sRetVal2
                End If
            Else
                Return False
            End If

            ' The final regex is where non-hex characters or groups longer than four digits fail,
            ' because padding leaves groups of four or more characters unchanged.
            If checkIpv6AddressElemnts(sResult) Then
                Return True
            End If

            Return False
        End Function

        '''----------------------------------------------------------------------------------
        ''' <summary>
        '''     checkIpv6AddressElemnts</summary>
        ''' <param name="strIpAdress">ip adress</param>
        ''' <returns>
        '''     True: right host name</returns>
        ''' <remarks>
        '''----------------------------------------------------------------------------------
        Private Shared Function checkIpv6AddressElemnts(ByVal strIpAdress As String) As Boolean
            Dim bResult As Boolean = True

            Try
                ' The pattern is anchored, so exactly eight groups of exactly four hex digits must
                ' make up the whole string.
                If Not (System.Text.RegularExpressions.Regex.IsMatch(strIpAdress, "^" + REGREX_IPV6_STRING + "$")) Then
                    bResult = False
                End If

            Catch ex As System.Exception
                bResult = False
                Return bResult
            End Try

            Return bResult
        End Function

        '''----------------------------------------------------------------------------------
        ''' <summary>
        '''     IPアドレス構成値を1段つつ見て4符字未満の値を
        ''' 　　　　0埋めする</summary>
        ''' <param name="strIpAdress">IPアドレス1段分の設定値をセットする</param>
        ''' <param name="strEdit">0埋めしたアドレスを返す</param>
        ''' <returns>
        '''     return NO omitting IPv6 Address Elemens number
        ''' </returns>
        ''' <remarks>
        '''----------------------------------------------------------------------------------
        Private Shared Function SetNotOmittingIpV6AddressEx(ByVal strIpAdress As String, ByRef strEdit As String) As Integer
            ' This counts the non-empty groups seen and is returned to the caller, while strEdit
            ' receives the padded groups joined by colons.
            Dim iLength As Integer = 0

            Try
                Dim iStart As Integer '符字数が4未満の場合に切り取りを開始する位置。
                Dim sTmp() As String
                Dim sElement As String
                ' strEdit is reset first, so an empty input returns both 0 groups and an empty
                ' string.
                strEdit = ""

                If strIpAdress = "" Then
                    Return iLength
                Else
                    ' Empty entries from the split are skipped and are not counted toward the
                    ' group total.
                    sTmp = strIpAdress.Split(SPLIT_STRING)

                    For Each sElement In sTmp
                        If sElement <> "" Then
                            iLength += 1

                            If sElement.Length < ELEMENT_LENGTH Then  '4未満の場合は0補完
                                ' Four zeros are prepended and the last four characters are kept.
                                ' For example, "1" becomes "00001" and then "0001", and "abc"
                                ' becomes "0abc".
                                sElement = FORMAT_STRING & sElement
                                iStart = sElement.Length - ELEMENT_LENGTH
                                sElement = sElement.Substring(iStart, ELEMENT_LENGTH)
                            End If

                            If strEdit <> "" Then
                                strEdit &= SPLIT_STRING & sElement
                            Else
                                strEdit = sElement
                            End If
                        End If
                    Next
                End If

            Catch ex As Exception
                ' On an exception the count becomes 0, but strEdit may still hold the groups built
                ' so far.
                iLength = 0
            End Try

            Return iLength
        End Function

        ''' --------------------------------------------------------------------------------
        ''' <summary>
        '''     checkDomain</summary>
        ''' <param name="strDomain">domain name</param>
        ''' <returns>
        '''     True: right Domain name</returns>
        ''' <history>
        ''' </history>
        ''' --------------------------------------------------------------------------------
        Private Shared Function checkDomain(ByVal strDomain As String) As Boolean
            Try
                ' An empty string is not a domain; checkHostName has already accepted empty input
                ' before it reaches this check.
                If strDomain = "" Then
                    Return False
                End If

                '　-で始まる場合は対象外。
                If strDomain.Substring(0, 1) = DOMAIN_HAIFUN OrElse strDomain.Substring(strDomain.Length - 1, 1) = DOMAIN_HAIFUN Then
                    Return False
                End If

                ' The 255-character limit applies to the whole name, dots included.
                If strDomain.Length > DEF_DOMAIN_LENGTH Then
                    Return False
                End If

                'check .字で区切ってチェック
                Dim tmpArry() As String
                ' A name with no dot yields a single element, so the else branch checks it as one
                ' label.
                tmpArry = strDomain.Split(SPLIT_DOMAIN)

                If tmpArry.Length > 1 Then
                    For i As Integer = 0 To tmpArry.Length - 1
                        ' Each label may be at most 63 characters; an empty label, as in "a..b",
                        ' is rejected by IsDomainCheck's zero-length test.
                        If tmpArry(i).Length > DEF_DOMAIN_LABEL_LEN Then
                            Return False
                        End If
                        If Not (IsDomainCheck(tmpArry(i))) Then
                            Return False
                        End If
                    Next
                Else
                    ' This branch skips the explicit 63-character test, but the domain regex's
                    ' {0,63} bound still limits the label length.
                    If Not (IsDomainCheck(strDomain)) Then
                        Return False
                    End If
                End If

                Return True

            Catch ex As Exception
                ' Any exception thrown during the checks is treated as an invalid domain.
                Return False
            End Try
        End Function

        '''----------------------------------------------------------------------------------
        ''' <summary>
        '''     IsDomainCheck</summary>
        ''' <param name="strDomain">domain name</param>
        ''' <returns>
        '''     True: right Domain name</returns>
        ''' <remarks>
        '''----------------------------------------------------------------------------------
        Private Shared Function IsDomainCheck(ByVal strDomain As String) As Boolean
            Dim bResult As Boolean = True

            Try
                '　空または-で始まる場合は対象外。
                If strDomain.Length = 0 OrElse strDomain.Substring(0, 1) = DOMAIN_HAIFUN OrElse strDomain.Substring(strDomain.Length - 1, 1) = DOMAIN_HAIFUN Then
                    ' A label must be non-empty and may not start or end with a hyphen; for
                    ' example, "-abc" and "abc-" both fail here.
                    bResult = False
                    Return bResult
                End If

                ' DNS notmal adress    check
                If Not (System.Text.RegularExpressions.Regex.IsMatch(strDomain, "^" + REGREX_DOMAIN_STRING + "$")) Then
                    ' Characters outside letters, digits and hyphens, such as "_" or spaces, fail
                    ' the anchored pattern.
                    bResult = False
                End If

            Catch ex As System.Exception
                ' A Nothing label makes Length throw, and the exception is reported as an invalid
                ' label.
                bResult = False
            End Try

            Return bResult
        End Function

#End Region

    End Class
End Namespace
