' Shared, protected validation helpers that take a setting value and its limits or patterns as
' strings and return True when the value is valid and False on error. An empty limit means the
' check is not defined and passes, and conversion failures are caught and returned as False rather
' than thrown. Length checks work on the UTF-8 bytes of the value: IsMinLength and IsMaxLength use
' the weighted count from cntStrLen and cntCharLen, while the UTF8 variants use the raw byte
' count. Pattern checks go through isPatternFormat, which anchors each regex to the whole value.
' setPatternUnMatch appends the characters that fail to Validater.ErrorFormatPatternValue.
Imports System.Text
Imports System.Text.RegularExpressions

Namespace Define.Valid.Check
  Public Class Checker

    ''' <summary>
    ''' 必須チェック処理
    ''' </summary>
    ''' <param name="strValue">チェック対象の設定値</param>
    ''' <param name="blnWSDLNecessary">必須指定</param>
    ''' <returns>正常：True，エラー：False</returns>
    ''' <remarks></remarks>
    Protected Overloads Shared Function IsNecessary(ByVal strValue As String, ByVal blnWSDLNecessary As Boolean) As Boolean

        ' Only an empty value fails, and only when it is required. In Visual Basic, Nothing also
        ' compares equal to "", so a missing value fails the same way.
        If strValue = "" Then
            If blnWSDLNecessary Then
                Return False
            End If
        End If
        Return True

    End Function

    '''<summary>
    ''' データ長（数）チェック処理 - 最小値を超えているか
    ''' </summary>
    ''' <param name="strValue">チェック文字列</param>
    ''' <param name="strWSDLMinLength">データ長（最小文字数）</param>
    ''' <returns>正常：True，エラー：False</returns>
    ''' <remarks></remarks>
    Protected Overloads Shared Function IsMinLength(ByVal strValue As String, ByVal strWSDLMinLength As String) As Boolean

        Dim eX As Exception

        Try
            ' An empty limit means no minimum is defined, so any value passes.
            If strWSDLMinLength = "" Then Return True

            ' CLng throws on a non-numeric limit, and the Catch turns that into False. The length
            ' compared is the weighted count from cntStrLen, not the number of characters. For
            ' example, "aあ" counts 1 + 2 = 3, so a minimum of 3 passes and a minimum of 4 fails.
            Dim lngMin As Long = CLng(strWSDLMinLength)
            '検査対象の文字数のほうが短い場合
            If lngMin > cntStrLen(System.Text.Encoding.UTF8.GetBytes(strValue)) Then
                Return False
            End If
            Return True

        Catch eX
            Return False
        End Try

    End Function

    '''<summary>
    ''' データ長（数）チェック処理 - 最大値を超えていないか
    ''' </summary>
    ''' <param name="strValue">チェック文字列</param>
    ''' <param name="strWSDLMaxLength">データ長（最大文字数）</param>
    ''' <returns>正常：True，エラー：False</returns>
    ''' <remarks></remarks>
    Protected Overloads Shared Function IsMaxLength(ByVal strValue As String, ByVal strWSDLMaxLength As String) As Boolean

        Dim eX As Exception

        Try
            If strWSDLMaxLength = "" Then Return True

            ' With a maximum of 4, "ああ" (weighted 2 + 2 = 4) passes and "あああ" (6) fails. A value
            ' equal to the limit is allowed.
            Dim lngMax As Long = CLng(strWSDLMaxLength)
            '検査対象の文字数のほうが長い場合
            If lngMax < cntStrLen(System.Text.Encoding.UTF8.GetBytes(strValue)) Then
                Return False
            End If
            Return True

        Catch eX
            Return False
        End Try

    End Function

    ''' <summary>
    ''' 数値範囲チェック処理 - 最小値と最大値の範囲内か
    ''' </summary>
    ''' <param name="strValue">チェック文字列</param>
    ''' <param name="strWSDLMinValue">最小値</param>
    ''' <param name="strWSDLMaxValue">最大値</param>
    ''' <returns>正常：True，エラー：False</returns>
    ''' <remarks></remarks>
    Protected Overloads Shared Function IsMinMaxDecimal(ByVal strValue As String, ByVal strWSDLMinValue As String, ByVal strWSDLMaxValue As String) As Boolean

        ' The minimum is checked first. An empty bound skips only its own side, and a parse
        ' failure in either helper gives False.
        If Not IsMinDecimal(strValue, strWSDLMinValue) Then
            Return False
        End If
        Return IsMaxDecimal(strValue, strWSDLMaxValue)

    End Function

    ''' <summary>
    ''' 数値範囲チェック処理 - 最小値以上か
    ''' </summary>
    ''' <param name="strValue">チェック文字列</param>
    ''' <param name="strWSDLMinValue">最小値</param>
    ''' <returns>正常：True，エラー：False</returns>
    ''' <remarks></remarks>
    Protected Overloads Shared Function IsMinDecimal(ByVal strValue As String, ByVal strWSDLMinValue As String) As Boolean

        Dim eX As Exception

        Try
            If strWSDLMinValue = "" Then Return True

            ' The bound is parsed with invariant culture and NumberStyles.Any, while the value
            ' goes through CDec, which uses the current culture. A value that cannot be converted
            ' throws, and the Catch returns False.
            Dim decMin As Decimal = Decimal.Parse(strWSDLMinValue, Globalization.NumberStyles.Any, Globalization.NumberFormatInfo.InvariantInfo)
            Dim decValue As Decimal = CDec(strValue)
            If decValue < decMin Then
                Return False
            End If
            Return True

        Catch eX
            Return False
        End Try

    End Function

    ''' <summary>
    ''' 数値範囲チェック処理 - 最大値以下か
    ''' </summary>
    ''' <param name="strValue">チェック文字列</param>
    ''' <param name="strWSDLMaxValue">最大値</param>
    ''' <returns>正常：True，エラー：False</returns>
    ''' <remarks></remarks>
    Protected Overloads Shared Function IsMaxDecimal(ByVal strValue As String, ByVal strWSDLMaxValue As String) As Boolean

        Dim eX As Exception

        Try
            If strWSDLMaxValue = "" Then Return True

            ' Same parsing as IsMinDecimal. Only a strictly greater value fails, so a value equal
            ' to the maximum passes.
            Dim decMax As Decimal = Decimal.Parse(strWSDLMaxValue, Globalization.NumberStyles.Any, Globalization.NumberFormatInfo.InvariantInfo)
            Dim decValue As Decimal = CDec(strValue)
            If decValue > decMax Then
                Return False
            End If
            Return True

        Catch eX
            Return False
        End Try

    End Function

    ''' <summary>
    ''' 数値チェック処理
    ''' </summary>
    ''' <param name="strValue">チェック文字列</param>
    ''' <returns>正常：True，エラー：False</returns>
    ''' <remarks></remarks>
    Protected Overloads Shared Function IsNumber(ByVal strValue As String) As Boolean
        ' The anchored pattern allows digits only. Because of the star, the empty string also
        ' passes.
        Return isPatternFormat(strValue, "[0-9]*")
    End Function

    ''' <summary>
    ''' 数値チェック処理（負数を含む）
    ''' </summary>
    ''' <param name="strValue">チェック文字列</param>
    ''' <returns>正常：True，エラー：False</returns>
    ''' <remarks></remarks>
    Protected Overloads Shared Function IsNegativeNumber(ByVal strValue As String) As Boolean
        ' At least one digit is required, with an optional leading minus. "-5" and "12" pass,
        ' while "", "-" and "+5" fail.
        Return isPatternFormat(strValue, "[-]?[0-9]+[0-9]*")
    End Function

#Region "データタイプチェック"
    ''' <summary>
    ''' データ型チェック処理 - データタイプをチェック（型変換によりチェック）
    ''' </summary>
    ''' <param name="strValue">チェック対象の設定値</param>
    ''' <returns>正常：True，エラー：False</returns>
    ''' <remarks></remarks>
    Protected Overloads Shared Function IsType_Boolean(ByVal strValue As String) As Boolean

        'データタイプ(boolean)
        Select Case strValue.ToUpper
            ' Both sides are upper-cased, so "true", "TRUE" and "False" all pass, and every other
            ' text fails.
            Case Boolean.TrueString.ToUpper
                Return True
            Case Boolean.FalseString.ToUpper
                Return True
            Case Else
                Return False
        End Select

    End Function

    ''' <summary>
    ''' データ型チェック処理 - データタイプをチェック（型変換によりチェック）
    ''' </summary>
    ''' <param name="strValue">チェック対象の設定値</param>
    ''' <returns>正常：True，エラー：False</returns>
    ''' <remarks></remarks>
    Protected Overloads Shared Function IsType_Byte(ByVal strValue As String) As Boolean

        'データタイプ(byte)
        Dim intTmp As Decimal
        Dim eX As Exception

        Try
            ' CDec is a pre-check that throws for non-numeric input. The range is then -128 to
            ' 127, so "200" converts but fails the maximum.
            intTmp = CDec(strValue)
            Return IsMinMaxDecimal(strValue, "-128", "127")

        Catch eX
            Return False

        End Try

    End Function

    ''' <summary>
    ''' データ型チェック処理 - データタイプをチェック（型変換によりチェック）
    ''' </summary>
    ''' <param name="strValue">チェック対象の設定値</param>
    ''' <returns>正常：True，エラー：False</returns>
    ''' <remarks></remarks>
    Protected Overloads Shared Function IsType_Short(ByVal strValue As String) As Boolean

        'データタイプ(short)
        Dim intTmp As Decimal
        Dim eX As Exception

        Try
            ' Signed 16-bit range: "32768" converts but fails the maximum.
            intTmp = CDec(strValue)
            Return IsMinMaxDecimal(strValue, "-32768", "32767")

        Catch eX
            Return False

        End Try

    End Function

    ''' <summary>
    ''' データ型チェック処理 - データタイプをチェック（型変換によりチェック）
    ''' </summary>
    ''' <param name="strValue">チェック対象の設定値</param>
    ''' <returns>正常：True，エラー：False</returns>
    ''' <remarks></remarks>
    Protected Overloads Shared Function IsType_UnsignedShort(ByVal strValue As String) As Boolean

        'データタイプ(unsignedShort)
        Dim intTmp As Decimal
        Dim eX As Exception

        Try
            ' Range 0 to 65535: "-1" converts but fails the minimum of 0.
            intTmp = CDec(strValue)
            Return IsMinMaxDecimal(strValue, "0", "65535")

        Catch eX
            Return False

        End Try

    End Function

    ''' <summary>
    ''' データ型チェック処理 - データタイプをチェック（型変換によりチェック）
    ''' </summary>
    ''' <param name="strValue">チェック対象の設定値</param>
    ''' <returns>正常：True，エラー：False</returns>
    ''' <remarks></remarks>
    Protected Overloads Shared Function IsType_Long(ByVal strValue As String) As Boolean

        'データタイプ(long)
        Dim intTmp As Decimal
        Dim eX As Exception

        Try
            intTmp = CDec(strValue)
            ' Both 64-bit bounds fit in Decimal, so the comparison is exact. The trailing space in
            ' the minimum is accepted because NumberStyles.Any allows trailing white space.
            Return IsMinMaxDecimal(strValue, "-9223372036854775808 ", "9223372036854775807")

        Catch eX
            Return False

        End Try

    End Function

    ''' <summary>
    ''' データ型チェック処理 - データタイプをチェック（型変換によりチェック）
    ''' </summary>
    ''' <param name="strValue">チェック対象の設定値</param>
    ''' <returns>正常：True，エラー：False</returns>
    ''' <remarks></remarks>
    Protected Overloads Shared Function IsType_UnsignedLong(ByVal strValue As String) As Boolean

        'データタイプ(unsignedLong)
        Dim intTmp As Decimal
        Dim eX As Exception

        Try
            intTmp = CDec(strValue)
            ' The upper bound 18446744073709551615 fits in Decimal exactly, so
            ' "18446744073709551616" converts but fails the maximum.
            Return IsMinMaxDecimal(strValue, "0", "18446744073709551615")

        Catch eX
            Return False

        End Try

    End Function

    ''' <summary>
    ''' データ型チェック処理 - データタイプをチェック（型変換によりチェック）
    ''' </summary>
    ''' <param name="strValue">チェック対象の設定値</param>
    ''' <returns>正常：True，エラー：False</returns>
    ''' <remarks></remarks>
    Protected Overloads Shared Function IsType_Float(ByVal strValue As String) As Boolean

        'データタイプ(float)
        Dim intTmp As Single
        Dim eX As Exception

        Try
            ' Only convertibility through CSng is tested; there is no explicit range check.
            intTmp = CSng(strValue)
            Return True

        Catch eX
            Return False

        End Try

    End Function

    ''' <summary>
    ''' データ型チェック処理 - データタイプをチェック（型変換によりチェック）
    ''' </summary>
    ''' <param name="strValue">チェック対象の設定値</param>
    ''' <returns>正常：True，エラー：False</returns>
    ''' <remarks></remarks>
    Protected Overloads Shared Function IsType_Double(ByVal strValue As String) As Boolean

        'データタイプ(double)
        Dim intTmp As Double
        Dim eX As Exception

        Try
            ' Only convertibility through CDbl is tested; there is no explicit range check.
            intTmp = CDbl(strValue)
            Return True

        Catch eX
            Return False

        End Try

    End Function

    ''' <summary>
    ''' データ型チェック処理 - データタイプをチェック（型変換によりチェック）
    ''' </summary>
    ''' <param name="strValue">チェック対象の設定値</param>
    ''' <returns>正常：True，エラー：False</returns>
    ''' <remarks></remarks>
    Protected Overloads Shared Function IsType_Decimal(ByVal strValue As String) As Boolean

        'データタイプ(decimal)
        Dim intTmp As Decimal
        Dim eX As Exception

        Try
            ' CDec throws for text that is not a number or is outside Decimal's range, and the
            ' Catch returns False.
            intTmp = CDec(strValue)
            Return True

        Catch eX
            Return False

        End Try

    End Function

#End Region


    ''' <summary>
    ''' パターンチェック処理(0からの正規表現が作成されている前提で正規表現を行います)
    ''' </summary>
    ''' <param name="strValue">チェック文字列</param>
    ''' <param name="aryPattern">パターン文字</param>
    ''' <returns>正常：True，エラー：False</returns>
    ''' <remarks></remarks>
    Protected Overloads Shared Function IsPatternMatch(ByVal strValue As String, ByVal aryPattern As ArrayList) As Boolean
        'パラメータ指定なし
        If aryPattern Is Nothing OrElse aryPattern.Count < 1 Then Return True

        'True/False指定の場合は処理終了
        If aryPattern.Count = 2 _
            AndAlso (Not CStr(aryPattern.Item(0)) = "" _
                And Not CStr(aryPattern.Item(1)) = "") _
            AndAlso (((CStr(aryPattern.Item(0)).ToUpper = Boolean.TrueString.ToUpper) _
                    And (CStr(aryPattern.Item(1)).ToUpper = Boolean.FalseString.ToUpper)) _
                Or ((CStr(aryPattern.Item(1)).ToUpper = Boolean.TrueString.ToUpper) _
                    And (CStr(aryPattern.Item(0)).ToUpper = Boolean.FalseString.ToUpper))) Then

            ' A two-entry list of True and False marks a boolean value, which must then be True or
            ' False in any letter case. Both entries of the list are also compared in any letter
            ' case.
            If strValue.ToUpper = Boolean.TrueString.ToUpper Or strValue.ToUpper = Boolean.FalseString.ToUpper Then
                Return True
            Else
                Return False
            End If
        End If

        Dim intIdx As Integer
        Dim strTmpPattern As String

        '複数Patternの正規表現の"AND"チェックをかけることができないためケースにてNo.1のパターンチェックを行います
        '例ProgramName  Pattern( [0-9a-zA-Z.\-]{0,26} ) Pattern( [0-9]{0,26} ) としたとき
        '最初のパターンチェックは　[0-9a-zA-Z.\-]{0,26} で入力通過判定してしまう（さらに先のパラメータの[0-9]{0,26}に通過させたい）
        'このため　No.1のパターンにて正規表現チェックによる通過判定を行うとバグる
        '以下True/False指定の場合は予め弾いておく
        For intIdx = 0 To aryPattern.Count - 1
            strTmpPattern = CStr(aryPattern.Item(intIdx))
            ' Empty entries, and entries that are True or False on their own, are skipped rather
            ' than used as regexes. All other entries must each match the whole value, so the
            ' checks combine as AND. With entries "[0-9]{0,3}" and "True", "12" passes and "ab"
            ' fails.
            If Not strTmpPattern = "" AndAlso Not (strTmpPattern.ToUpper = Boolean.TrueString.ToUpper Or strTmpPattern.ToUpper = Boolean.FalseString.ToUpper) Then
                If Not isPatternFormat(strValue, strTmpPattern) Then
                    Return False
                End If
            End If
        Next

        ' Reached when every applicable pattern matched, or when no entry applied, such as a list
        ' of only empty strings.
        Return True

    End Function

    ''' <summary>
    ''' エラーパターンのセット - パターンに一致しないパターン(foem表示用)
    ''' </summary>
    ''' <param name="strValue">チェック文字列</param>
    ''' <param name="aryPattern">パターン文字</param>
    ''' <remarks></remarks>
    Protected Overloads Shared Sub setPatternUnMatch(ByVal strValue As String, ByVal aryPattern As ArrayList)
        Dim intIdx As Integer
        Dim intCntChar As Integer

        'パラメータ指定なし
        If aryPattern Is Nothing Then Exit Sub
        '1パターンのみの場合の判定(返却処理を行わせるため)
        If aryPattern.Count < 1 Then Exit Sub
        Dim strPattern As String
        Dim aryWorkUnMatchValue As New System.Collections.ArrayList '非一致文字列（任意の文字ごとに格納）
        Dim blnEndFlag As Boolean
        '書式に指定されている文字をカウントし，すべてが一致しない場合に一致しない文字列を返却して終了とする。
        Dim intSetPatternCount As Integer = 0
        ' Each pattern is applied to every character of the value on its own, and each failing
        ' character is collected once per pattern. The same character can therefore be collected
        ' several times across patterns; duplicates are removed when the text is written below.
        For intIdx = 0 To aryPattern.Count - 1
            strPattern = CStr(aryPattern.Item(intIdx))
            ' Entries that exactly equal one of the listed patterns are counted. If every entry is
            ' one of them, the Sub exits after the loop without writing anything, and the
            ' characters collected here are discarded.
            Select Case strPattern
                Case "(E-)?[0-9P*#-]*[T]?[0-9P*#-]*", "([a-zA-Z]|[a-zA-Z][0-9a-zA-Z\-]*)", "([0-9a-zA-Z]|[0-9a-zA-Z][0-9a-zA-Z\-]*[0-9a-zA-Z])", "([0-9a-zA-Z.]|[0-9a-zA-Z.][0-9a-zA-Z.\-]*[0-9a-zA-Z.])", "([0-9a-zA-Z]|[0-9a-zA-Z][0-9a-zA-Z.\-]*[0-9a-zA-Z])", "(\d|[01]?\d\d|2[0-4]\d|25[0-5])\.(\d|[01]?\d\d|2[0-4]\d|25[0-5])\.(\d|[01]?\d\d|2[0-4]\d|25[0-5])\.(\d|[01]?\d\d|2[0-4]\d|25[0-5])", "(((([0-9a-fA-F]{0,4}:){0,7})([0-9a-fA-F]{0,4}))|((\d|[01]?\d\d|2[0-4]\d|25[0-5])\.(\d|[01]?\d\d|2[0-4]\d|25[0-5])\.(\d|[01]?\d\d|2[0-4]\d|25[0-5])\.(\d|[01]?\d\d|2[0-4]\d|25[0-5]))){1}", "((([0-9a-fA-F]{0,4}:){1,1}(([0-9a-fA-F]{0,4}:){0,6})([0-9a-fA-F]{0,4}))|((\d|[01]?\d\d|2[0-4]\d|25[0-5])\.(\d|[01]?\d\d|2[0-4]\d|25[0-5])\.(\d|[01]?\d\d|2[0-4]\d|25[0-5])\.(\d|[01]?\d\d|2[0-4]\d|25[0-5]))){1}", "(([0-9a-fA-F]{0,4}:[0-9a-fA-F]{0,4}:[0-9a-fA-F]{0,4}:[0-9a-fA-F]{0,4}:[0-9a-fA-F]{0,4}:[0-9a-fA-F]{0,4}:[0-9a-fA-F]{0,4}:[0-9a-fA-F]{0,4})|((\d|[01]?\d\d|2[0-4]\d|25[0-5])\.(\d|[01]?\d\d|2[0-4]\d|25[0-5])\.(\d|[01]?\d\d|2[0-4]\d|25[0-5])\.(\d|[01]?\d\d|2[0-4]\d|25[0-5]))){1}", "[0-9]*00", "\Ahttp://[0-9a-zA-Z!$&'()*+,\-./:;=?@_~]*", "([0-9a-zA-Z\-.:]{0,63}[.]{1}){0,3}([0-9a-zA-Z\-.:]{0,63})"
                    intSetPatternCount += 1
                Case Else
            End Select
            If Not strPattern = "" Then
                ' isCharCheckPattern leaves out True and False entries, which mark booleans and
                ' are not regexes.
                If isCharCheckPattern(strPattern) Then
                    For intCntChar = 0 To strValue.Length - 1
                        ' Example: for the value "a b", the pattern "[a-z]*" collects " ", and
                        ' "[0-9]*" collects "a", " " and "b".
                        Dim strErrorValue As String = strValue.Substring(intCntChar, 1)
                        If Not isPatternFormat(strErrorValue, strPattern) Then
                            aryWorkUnMatchValue.Add(strErrorValue)
                        End If
                    Next
                End If
            End If
        Next

        'すべてがpatternで指定されたパラメータの場合(エラー値がないものと判定し, エラー値のセットは行わない
        If aryPattern.Count = intSetPatternCount Then Exit Sub

        ''''''''''''''''''''''''''''''''''''''''''''''''''''
        '全てのパターンに一致しないものに対するエラー出力用
        ''''''''''''''''''''''''''''''''''''''''''''''''''''
        '繰り返し登場するエラーパターン値をセットする
        '既にセットされているエラー値の場合は設定を行わない
        blnEndFlag = False
        '既にエラーパターンには設定されているエラー値かどうか
        Dim aryErrorPatternValue As New System.Collections.ArrayList
        Dim intIdxErr As Integer
        ' Failing characters are written in the order collected, separated by single spaces. They
        ' are appended to whatever Validater.ErrorFormatPatternValue already holds, so text from
        ' earlier calls stays unless it is cleared elsewhere.
        For intIdxErr = 0 To aryWorkUnMatchValue.Count - 1
            Dim strErrorPattern As String = CStr(aryWorkUnMatchValue.Item(intIdxErr))
            ' An ASCII space and the full-width space U+3000 both become a single <SPC> token,
            ' written at most once per call.
            If strErrorPattern = " " Or strErrorPattern = ChrW(&H3000) Then
                '空白や全角空白の二重設定は行わない
                If blnEndFlag = False Then
                    If Not Validater.ErrorFormatPatternValue = "" Then
                        Validater.ErrorFormatPatternValue &= " "
                    End If
                    Validater.ErrorFormatPatternValue &= "<SPC>"
                    blnEndFlag = True

                End If
            Else
                '同じ文字を複数回出力しないようにする
                Dim blnAddFlg As Boolean = False
                ' aryErrorPatternValue holds the non-space characters already written, so each one
                ' appears once. For example, collected "x", "x", "y", " " gives "x y <SPC>" when
                ' the field starts empty.
                If Not aryErrorPatternValue Is Nothing AndAlso aryErrorPatternValue.Count >= 1 Then
                    Dim intIdxSame As Integer
                    For intIdxSame = 0 To aryErrorPatternValue.Count - 1
                        If strErrorPattern = CStr(aryErrorPatternValue.Item(intIdxSame)) Then
                            blnAddFlg = True
                            Exit For
                        End If
                    Next
                End If
                If blnAddFlg = False Then
                    aryErrorPatternValue.Add(strErrorPattern)
                    ' A separator is added only when the field already has text, so the result
                    ' never starts with a space.
                    If Not Validater.ErrorFormatPatternValue = "" Then
                        Validater.ErrorFormatPatternValue &= " "
                    End If
                    Validater.ErrorFormatPatternValue &= strErrorPattern
                End If

            End If
        Next

    End Sub

    ''' <summary>
    ''' パターンとしてパターン判定を調査する際，念を入れて全てのパターンが該当しないかを確認するために追加されました
    ''' </summary>
    ''' <param name="strPattern">確認文字列</param>
    ''' <returns>正常：True，エラー：False</returns>
    ''' <remarks>パターンチェックは必ずTrueを返す仕様になってしまっています。文字列として権限の割り当てstringのパターンとした場合の調査を行いました。</remarks>
    Private Shared Function isCharCheckPattern(ByVal strPattern As String) As Boolean

        ' The comparison ignores letter case. Any other text counts as a regex to check per
        ' character.
        Select Case strPattern.ToUpper
            Case Boolean.TrueString.ToUpper
                Return False
            Case Boolean.FalseString.ToUpper
                Return False
            Case Else
                Return True
        End Select

    End Function


    ''' <summary>
    ''' Enumeration値一致チェック
    ''' </summary>
    ''' <param name="strValue">チェック文字列</param>
    ''' <param name="aryEnumValue">パターン文字</param>
    ''' <returns>正常：True，エラー：False</returns>
    ''' <remarks></remarks>
    Protected Overloads Shared Function IsEnumMatch(ByVal strValue As String, ByVal aryEnumValue As ArrayList) As Boolean

        ' A missing or empty list means no enumeration is defined, so any value passes.
        If aryEnumValue Is Nothing Then Return True
        If aryEnumValue.Count < 1 Then Return True

        Dim intIdx As Integer
        Dim strEnum As String

        For intIdx = 0 To aryEnumValue.Count - 1
            strEnum = CStr(aryEnumValue.Item(intIdx))
            ' Empty entries are ignored, and matching ignores letter case. The first equal entry
            ' returns True; if every entry is empty, the value fails.
            If Not strEnum = "" Then
                If strValue.ToUpper = strEnum.ToUpper Then
                    Return True
                End If
            End If
        Next

        Return False

    End Function

#Region "その他関数"

    ''' <summary>
    ''' Walks the UTF-8 bytes by lead byte and sums a weighted length. One-byte and two-byte
    ''' sequences count 1. Three-byte sequences count 2, except the ranges listed in cntCharLen,
    ''' which count 1. Four-byte sequences count 2, and any other byte counts 1.
    ''' </summary>
    Private Overloads Shared Function cntStrLen(ByVal byt() As Byte) As Integer

        Dim i As Integer
        Dim intChrLen As Integer

        cntStrLen = 0
        Try
            ' GetUpperBound is -1 for an empty array, so an empty string gives 0.
            intChrLen = byt.GetUpperBound(0)
            If intChrLen >= 0 Then
                i = 0
                Do
                    ' i moves forward by the sequence length given by the lead byte. If a sequence
                    ' ran past the end of the array, the index error would be caught and the count
                    ' so far returned.
                    Select Case byt(i)
                        Case 0 To 127 '1バイト文字（半角英数記号）のチェック
                            cntStrLen += cntCharLen(1, i, byt)
                            i += 1
                        Case 192 To 223 '2バイト文字のチェック（必要に応じて範囲を広げてください）
                            cntStrLen += cntCharLen(2, i, byt)
                            i += 2
                        Case 224 To 239 '3バイト文字のチェック
                            cntStrLen += cntCharLen(3, i, byt)
                            i += 3
                        Case 240 To 247 '4バイト文字のチェック（JIS2000…yen60)
                            cntStrLen += 2
                            i += 4
                        Case Else
                            cntStrLen += 1
                            i += 1
                    End Select
                    If i > intChrLen Then Exit Do
                Loop
            End If
        Catch ex As Exception
        Finally
        End Try

    End Function

    Private Overloads Shared Function cntCharLen(ByVal iLen As Integer, ByVal iPos As Integer, ByVal byt() As Byte) As Integer

        Dim strChrCode As String
        Dim i As Integer

        strChrCode = ""
        For i = 1 To iLen
            ' Builds an upper-case hex key with two digits per byte; for example, bytes E3 81 82
            ' give "E38182".
            strChrCode &= Right$("0" & Hex(byt(iPos + (i - 1))).ToUpper, 2)
        Next

        Select Case strChrCode
            'ダブル文字
            Case "C2B4" 'ダブルアキュート
                cntCharLen = 1
            Case "C2A8" '全角ウムラウト
                cntCharLen = 1
            Case "C2B1" 'プラスマイナス
                cntCharLen = 1
            Case "C397" '全角かける
                cntCharLen = 1
            Case "C3B7" '全角わる
                cntCharLen = 1
            Case "C2B0" '半角ひげ
                cntCharLen = 1
            Case "C2A7" '半角さんかく
                cntCharLen = 1
            Case "C2B6" '半角ろっぽん
                cntCharLen = 1

                '半角カナ文字
            Case "EFBDA1" To "EFBDBF"
                cntCharLen = 1
            Case "EFBE80" To "EFBE9F"
                cntCharLen = 1

            Case Else
                ' Default weights by sequence length are 1 for one-byte and two-byte sequences and
                ' 2 for three-byte sequences. Any other length leaves the result 0, but cntStrLen
                ' only passes 1 to 3.
                Select Case iLen
                    Case 1 '半角英数記号（1バイト文字
                        cntCharLen = 1
                    Case 2 '半角カナ記号（2バイト文字）
                        cntCharLen = 1
                    Case 3 '漢字（2バイト文字）
                        cntCharLen = 2
                    Case Else
                End Select
        End Select

    End Function

    ''' <summary>
    ''' 文字列をASCIIコードに変換する処理(ASCII：一般英数および［1 バイト文字（ANK 文字）] δ値設定は「945-949:NEC特殊文字」)
    ''' </summary>
    ''' <param name="strCheckValue">チェック値</param>
    ''' <returns>ASCII以外：False　それ以外：TRUE</returns>
    ''' <remarks></remarks>
    Private Shared Function IsAscii(ByVal strCheckValue As String) As Boolean

        Dim objAsciiFlag As Boolean = True

        '文字コードを比較します
        Dim bytDef As Byte()
        ' Every UTF-8 byte of a character outside ASCII is 128 or above, so checking each byte
        ' against 127 decides whether all characters are ASCII.
        bytDef = System.Text.Encoding.UTF8.GetBytes(strCheckValue)

        Dim intIdx As Integer
        ' For an empty string UBound is -1, the loop does not run, and the result is True.
        For intIdx = 0 To UBound(bytDef)
            '半角英数の範囲外
            If bytDef(intIdx) < 0 Or bytDef(intIdx) > 127 Then
                objAsciiFlag = False
                Exit For
            End If
        Next

        bytDef = Nothing

        Return objAsciiFlag
    End Function

    ''' <summary>
    ''' パラメータ値を生成した正規表現に照らし合わせ，パターン照合します。
    ''' </summary>
    ''' <param name="strValue">パラメータの設置する値</param>
    ''' <param name="strPattern">パターンに照らし合わせるための正規表現</param>
    ''' <returns>照合が一致した場合Trueを返します。TrueでないときFalseを返します。</returns>
    ''' <remarks></remarks>
    Private Shared Function isPatternFormat(ByVal strValue As String, ByVal strPattern As String) As Boolean
        ' Wrapping the pattern in ^ and $ forces a whole-value match. An alternation without its
        ' own group is anchored only at its outer ends: "a|b" becomes "^a|b$", which also matches
        ' "ab".
        Dim m As System.Text.RegularExpressions.Match = System.Text.RegularExpressions.Regex.Match(strValue, "^" & strPattern & "$")

        Return m.Success

    End Function

    '''<summary>
    ''' データ長（数）チェック処理 - 最小値を超えているか
    ''' </summary>
    ''' <param name="strValue">チェック文字列</param>
    ''' <param name="strWSDLMinLength">データ長（最小文字数）</param>
    ''' <returns>正常：True，エラー：False</returns>
    ''' <remarks></remarks>
    Protected Overloads Shared Function IsMinLengthUTF8(ByVal strValue As String, ByVal strWSDLMinLength As String) As Boolean

        Dim eX As Exception

        '最小値の設定がない場合
        Try
            If strWSDLMinLength = "" Then Return True

            ' Unlike IsMinLength, the length here is the raw UTF-8 byte count: "aあ" is 1 + 3 = 4
            ' bytes.
            Dim enc As Encoding = System.Text.Encoding.GetEncoding("utf-8")
            Dim bytTarget() As Byte = enc.GetBytes(strValue)

            Dim lngMin As Long
            ' A non-numeric limit makes CLng throw, and the Catch returns False.
            lngMin = CLng(strWSDLMinLength)
            '検査対象の文字数のほうが短い場合
            If lngMin > bytTarget.Length Then
                Return False
            End If
            Return True

        Catch eX
            Return False
        End Try

    End Function

    '''<summary>
    ''' データ長（数）チェック処理 - 最大値を超えていないか
    ''' </summary>
    ''' <param name="strValue">チェック文字列</param>
    ''' <param name="strWSDLMaxLength">データ長（最大文字数）</param>
    ''' <returns>正常：True，エラー：False</returns>
    ''' <remarks></remarks>
    Protected Overloads Shared Function IsMaxLengthUTF8(ByVal strValue As String, ByVal strWSDLMaxLength As String) As Boolean

        Dim eX As Exception

        '最大値の設定がない場合
        Try
            If strWSDLMaxLength = "" Then
                Return True
            End If

            ' The raw byte count is used: with a maximum of 6, "ああ" (6 bytes) passes and "あああ" (9
            ' bytes) fails.
            Dim enc As Encoding = System.Text.Encoding.GetEncoding("utf-8")
            Dim bytTarget() As Byte = enc.GetBytes(strValue)

            Dim lngMax As Long
            ' A non-numeric limit makes CLng throw, and the Catch returns False.
            lngMax = CLng(strWSDLMaxLength)
            '検査対象の文字数のほうが長い場合
            If lngMax < bytTarget.Length Then
                Return False
            End If
            Return True

        Catch eX
            Return False
        End Try

    End Function
#End Region

  End Class
End Namespace
