' Decides whether a host string is acceptable as an IPv4 address, a full or '::'-abbreviated IPv6
' address, or a domain name, trying those forms in that order through checkHostName, the only
' public entry point. The IPv6 path first rewrites '::' to a '-' marker and splits on it.
' SetNotOmittingIpV6AddressEx then zero-pads and counts the groups on each side, and the gap is
' filled with '0000' groups until there are eight. checkIpv6AddressElemnts then matches the
' expanded text against a fixed eight-group pattern. Domain checks split on dots and hand each
' label to IsDomainCheck, and most helpers report an exception as a failed check.
Imports System.Text.RegularExpressions

Namespace Define.Valid.Address
    ''' <summary>転送対象先--アドレス関連うユティリティメソッド管理クラス</summary>
    Public Class AddressUtility

#Region "const定義"

    ''' <summary>正規表現_IPv4</summary>
    Private Const REGREX_IPV4_STRING = "(\d|[01]?\d\d|2[0-4]\d|25[0-5])\.(\d|[01]?\d\d|2[0-4]\d|25[0-5])\.(\d|[01]?\d\d|2[0-4]\d|25[0-5])\.(\d|[01]?\d\d|2[0-4]\d|25[0-5])"

    ''' <summary>正規表現_IPv6</summary>
    Private Const REGREX_IPV6_STRING = "[A-Fa-f0-9]{4}\:[A-Fa-f0-9]{4}\:[A-Fa-f0-9]{4}\:[A-Fa-f0-9]{4}\:[A-Fa-f0-9]{4}\:[A-Fa-f0-9]{4}\:[A-Fa-f0-9]{4}\:[A-Fa-f0-9]{4}"

    ''' <summary>正規表現_DOMAIN</summary>
    Private Const REGREX_DOMAIN_STRING = "[0-9A-Za-z\-]{0,63}"

    ''' <summary>IPV6省略定数</summary>
    Private Const IPV6_OMIT_STRING As String = "::"

    ''' <summary>0詰めフォーマット</summary>
    Private Const FORMAT_STRING As String = "0000"

    ''' <summary>置き換え定数</summary>
    Private Const REPLACE_STRING As String = "-"

    ''' <summary>分割文字定数</summary>
    Private Const SPLIT_STRING As String = ":"

    ''' <summary>ドメイン分割文字定数</summary>
    Private Const SPLIT_DOMAIN As String = "."

    ''' <summary>ドメインハイフンキーワード</summary>
    Private Const DOMAIN_HAIFUN As String = "-"

    ''' <summary>要素長定数</summary>
    Private Const ELEMENT_LENGTH As Integer = 4

    ''' <summary>マイナス指定定数</summary>
    Private Const MINUS_NUM As Integer = 4

    ''' <summary>IPV6要素長定数</summary>
    Private Const ELEMENT_NUM As Integer = 8

    ''' <summary>IPV4長定数</summary>
    Private Const DEF_IPV4_LENGTH As Integer = 15

    ''' <summary>IPV6長定数</summary>
    Private Const DEF_IPV6_LENGTH As Integer = 39

    ''' <summary>ドメイン全体長定数</summary>
    Private Const DEF_DOMAIN_LENGTH As Integer = 255

    ''' <summary>ドメインラベル長定数</summary>
    Private Const DEF_DOMAIN_LABEL_LEN As Integer = 63

#End Region

#Region "Publicメソッド"

    ''' <summary>ホスト名チェック処理</summary>
    ''' <returns>True:OK,False:NG</returns>
    Public Shared Function checkHostName(ByVal strHost As String, ByVal IsNoInputOK As Boolean, ByVal IsHost As Boolean) As Boolean
        'チェックデータがNothing場合
        If strHost Is Nothing OrElse strHost.Length < 1 Then
            ' Empty or Nothing input is not judged on content at all; the caller decides the
            ' result through IsNoInputOK.
            Return IsNoInputOK
        ' データがIPv4かチェック
        ElseIf strHost.Length <= DEF_IPV4_LENGTH AndAlso checkIPv4(strHost) Then
            ' The 15-character gate is four three-digit octets plus three dots, so longer strings
            ' never reach the IPv4 check.
            Return True
        ' データがIPv6かチェック
        ElseIf strHost.Length <= DEF_IPV6_LENGTH AndAlso checkIPv6(strHost) Then
            ' 39 characters is eight four-digit groups plus seven colons, the longest text the
            ' IPv6 check can accept.
            Return True
        ' データがドメインかチェック
        ElseIf (checkDomain(strHost, IsHost)) Then
            ' Strings that fail both address checks, including dotted numbers outside 0-255, are
            ' judged by the domain rules, under which all-digit labels pass.
            Return True
        Else
            Return False
        End If
    End Function

#End Region

#Region "Privateメソッド"

    ''' <summary>IPv4チェック処理</summary>
    ''' <param name="strIpadress">チェックデータ</param>
    ''' <returns>True:OK,False:NG</returns>
    Private Shared Function checkIPv4(ByVal strIpadress As String) As Boolean
        Dim blnRet As Boolean = True
        ' Both patterns must match. The second is needed because \d in .NET regular expressions
        ' also matches non-ASCII Unicode digits, which the first pattern alone would let through.
        Try
            '処理対象データがIPV4か否かチェック
            If Not Regex.IsMatch(strIpadress, "^" & REGREX_IPV4_STRING & "$") Then
                blnRet = False
            End If
            '正当な文字(0-9あるいは.)で構成されているか? チェック
            If Not Regex.IsMatch(strIpadress, "^[0-9.]+$") Then
                blnRet = False
            End If
        Catch ex As Exception
            blnRet = False
        End Try
        Return blnRet
    End Function

    ''' <summary>IPv6差分チェック処理</summary>
    ''' <param name="strIpadress">チェックデータ</param>
    ''' <returns>True:OK,False:NG</returns>
    Private Shared Function checkIPv6(ByVal strIpadress As String) As Boolean
        '初期値
        Dim iSetNum1 As Integer
        Dim sAddressNum As Integer

        'ipv4で入力している場合、return false;
        If strIpadress.IndexOf("-") > 0 OrElse strIpadress.IndexOf(".") > 0 Then
            ' A '-' would clash with the marker that stands in for '::' below, and a dot is taken
            ' as IPv4 notation, so mixed forms ending in a dotted quad are rejected too.
            Return False
        End If
        'IPV6省略数で入力している場合、return false;
        Dim stringIpaddress As String = strIpadress.Replace(IPV6_OMIT_STRING & SPLIT_STRING, REPLACE_STRING)
        ' A ":::" anywhere in the string is turned into "-" here and the address is
        ' rejected.
        If stringIpaddress.IndexOf(REPLACE_STRING) >= 0 Then
            Return False
        End If
        ' From here each '::' is a single '-', e.g. 'fe80::1' becomes 'fe80-1', so splitting on
        ' '-' separates the parts before and after the gap.
        strIpadress = strIpadress.Replace(IPV6_OMIT_STRING, REPLACE_STRING)

        ' Ipaddressの先頭、あるいは最後が":"場合、return false;
        If strIpadress.Substring(0, 1) = SPLIT_STRING OrElse strIpadress.Substring(strIpadress.Length - 1, 1) = SPLIT_STRING Then
            ' Done after the marker replacement so that a leading or trailing '::' (now '-')
            ' passes while a lone ':' at either end is rejected.
            Return False
        End If

        '省略無しのセットIPV6要素数を取得
        Dim sSplit As String() = strIpadress.Split(REPLACE_STRING)

        ' ::が含まれていない場合
        Dim sEditingAddress As String = ""
        Dim iSplitLength As Integer = sSplit.Length
        ' One part means no '::' was written and two means exactly one. Three or more means '::'
        ' appeared more than once and falls to the final Else.
        If iSplitLength = 1 Then                        'IPV6省略_0
            ' Without '::' nothing can be filled in, so exactly eight groups must be present, e.g.
            ' '1:2:3:4:5:6:7:8' counts 8 and expands to '0001:0002:0003:0004:0005:0006:0007:0008'.
            sEditingAddress = ""                        'Addressの編集文字列
            '  省略無しのIPV6を取得(Split前)
            iSetNum1 = SetNotOmittingIpV6AddressEx(strIpadress, sEditingAddress)
            '要素数が8件でない時
            If iSetNum1 <> ELEMENT_NUM Then
                Return False
            End If
        ElseIf iSplitLength = 2 Then                     'IPV6省略_1
            Dim sAddress1 As String = ""
            Dim sAddress2 As String = ""
            '  省略無しのIPV6を取得(Split前)
            iSetNum1 = SetNotOmittingIpV6AddressEx(sSplit(0), sAddress1)
            ' Either side may be empty, as in '::1' or '1::'. An empty side contributes zero
            ' groups and an empty string.
            Dim iSetNum2 As Integer = SetNotOmittingIpV6AddressEx(sSplit(1), sAddress2)

            '  IP要素数の算出と0加算数の算出
            sAddressNum = ELEMENT_NUM - (iSetNum1 + iSetNum2)
            '加算数が1より小さい時
            If sAddressNum < 1 Then
                ' At least one zero group must be filled in. For 'fe80::1' the sides give 1 + 1
                ' groups, so sAddressNum is 6; eight written groups around '::' give 0 and are
                ' rejected.
                Return False
            End If

            ' Builds left groups, then sAddressNum '0000' groups, then right groups; 'fe80::1'
            ' yields 'fe80:0000:0000:0000:0000:0000:0000:0001'.
            sEditingAddress = sAddress1
            For i As Integer = 0 To sAddressNum - 1
                ' When the left side was empty, as in '::1', the first zero group starts the
                ' string without a leading colon.
                If sEditingAddress <> "" Then
                    sEditingAddress = sEditingAddress & SPLIT_STRING & FORMAT_STRING
                Else
                    sEditingAddress = FORMAT_STRING
                End If
            Next

            ' Skipped when nothing follows '::', so '1::' ends with seven zero groups and no
            ' trailing colon.
            If sAddress2 <> "" Then
                '  省略後文字列編集
                sEditingAddress = sEditingAddress & SPLIT_STRING & sAddress2
            End If
        Else
            Return False
        End If
        '全てのチェックを通過した場合
        If checkIpv6AddressElemnts(sEditingAddress) Then
            ' The pattern also rejects groups longer than four characters or containing non-hex
            ' characters, which the counting step passed through unchanged.
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>IpV6構成ポイント確認チェック処理</summary>
    ''' <param name="strIpAdress">チェックデータ</param>
    ''' <returns>True:OK,False:NG</returns>
    Private Shared Function checkIpv6AddressElemnts(ByVal strIpAdress As String) As Boolean
        Dim blnRet As Boolean = True
        Try
            '処理対象データがIPV6か否かチェック
            If Not Regex.IsMatch(strIpAdress, "^" & REGREX_IPV6_STRING & "$") Then
                blnRet = False
            End If
        Catch ex As Exception
            blnRet = False
        End Try
        Return blnRet
    End Function

    ''' <summary>IpV6編集処理</summary>
    ''' <param name="strIpAdress">対象データ</param>
    ''' <param name="strEdit">編集データ</param>
    ''' <returns>編集確認対象取得数</returns>
    Private Shared Function SetNotOmittingIpV6AddressEx(ByVal strIpAdress As String, ByRef strEdit As String) As Integer
        ' Counts only non-empty groups, so an empty input or an empty side of '::' yields 0 and an
        ' empty strEdit.
        Dim RtnInt As Integer = 0
        Try
            '編集データを初期化
            strEdit = ""

            '""が設定されていた場合 return 0
            If strIpAdress = "" Then
                Return RtnInt
            End If

            Dim sSplite As String() = strIpAdress.Split(SPLIT_STRING)
            Dim iLength As Integer
            For Each sTmpData As String In sSplite
                If sTmpData <> "" Then
                    RtnInt = RtnInt + 1
                    '4文字の指定ではない場合
                    If sTmpData.Length < ELEMENT_LENGTH Then
                        'データの0詰め(4文字取得)
                        sTmpData = FORMAT_STRING & sTmpData
                        ' Prefixing '0000' and keeping the last four characters pads short groups,
                        ' e.g. 'abc' becomes '0000abc', iLength is 3, and the result is '0abc'.
                        iLength = sTmpData.Length - ELEMENT_LENGTH
                        sTmpData = sTmpData.Substring(iLength, ELEMENT_LENGTH)
                    End If
                    If strEdit <> "" Then
                        strEdit = strEdit & SPLIT_STRING & sTmpData
                    Else
                        strEdit = sTmpData
                    End If
                End If
            Next
        Catch
            ' Any exception is reported as a count of 0.
            Return 0
        End Try
        Return RtnInt
    End Function

    ''' <summary>ドメインチェック処理</summary>
    ''' <param name="strDomain">チェックデータ</param>
    ''' <returns>True:OK,False:NG</returns>
    Private Shared Function checkDomain(ByVal strDomain As String, ByVal IsHost As Boolean) As Boolean
        Try
            ' 処理対象データある
            If strDomain = "" Then
                Return False
            End If
            '最初の設定で'-'が設定されていたらNG
            '最後の設定で'-'が設定されていたらNG
            If strDomain.Substring(0, 1) = DOMAIN_HAIFUN OrElse _
                strDomain.Substring(strDomain.Length - 1, 1) = DOMAIN_HAIFUN Then
                Return False
            End If
            'ホスト名・ドメイン名の場合、
            '最初の設定で'.'が設定されていたらNG
            '最後の設定で'.'が設定されていたらNG
            If Not IsHost Then
                If strDomain.Substring(0, 1) = SPLIT_DOMAIN OrElse _
                    strDomain.Substring(strDomain.Length - 1, 1) = SPLIT_DOMAIN Then
                    Return False
                End If
            End If

            'ドメインの全体長チェック 「最大長=255 byte」
            If strDomain.Length > DEF_DOMAIN_LENGTH Then
                Return False
            End If

            'ドメインのラベル長チェック「最大長=63 byte」
            '"."でドメインラベルを取得してチェック
            Dim strLabels() As String = strDomain.Split(SPLIT_DOMAIN)
            ' A leading, trailing or doubled dot leaves an empty label, which IsDomainCheck
            ' rejects, so such names fail here even when IsHost is True.
            Dim strDomain_Length As Integer = strLabels.Length
            If strDomain_Length > 1 Then
                For i As Integer = 0 To strLabels.Length - 1
                    If strLabels(i).Length > DEF_DOMAIN_LABEL_LEN Then
                        Return False
                    ElseIf Not IsDomainCheck(strLabels(i)) Then
                        Return False
                    End If
                Next
            Else
                ' With no dot present, the 63-character limit on this single label comes from the
                ' repeat cap in the domain pattern.
                If Not IsDomainCheck(strDomain) Then
                    Return False
                End If
            End If
        Catch ex As Exception
            ' Any unexpected error counts as an invalid name.
            Return False
        End Try
        Return True
    End Function

    ''' <summary>ドメインチェック処理</summary>
    ''' <param name="strDomain">チェックデータ</param>
    ''' <returns>True:OK,False:NG</returns>
    Private Shared Function IsDomainCheck(ByVal strDomain As String) As Boolean
        Dim blnRet As Boolean = True
        Try
            ' Length is tested first so Substring is never called on an empty label; 'my-host'
            ' passes while '-host' and 'host-' fail.
            If strDomain.Length = 0 OrElse strDomain.Substring(0, 1) = DOMAIN_HAIFUN OrElse _
               strDomain.Substring(strDomain.Length - 1, 1) = DOMAIN_HAIFUN Then
                blnRet = False
            ElseIf Not Regex.IsMatch(strDomain, "^" & REGREX_DOMAIN_STRING & "$") Then
                ' Only ASCII letters, digits and hyphens are allowed, so labels with underscores
                ' or non-ASCII letters fail.
                blnRet = False
            End If
        Catch ex As Exception
            blnRet = False
        End Try
        Return blnRet
    End Function

#End Region

End Class
End Namespace
