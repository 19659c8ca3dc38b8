' Validates one setting value against its definition item and records each failure as a
' categorized error entry. chkDefineItem runs its checks in a fixed order. On the first failure it
' writes an error status into the shared Validater state, and for pattern failures it also writes
' a pattern value, then returns False. The caller then calls the setErrorItem overload whose enum
' type matches the setting's category. That overload builds an ErrorListItem, and the private
' overload copies the current Validater status, pattern value and array point into it before
' appending it to Validater.ErrorLists. Because the status is shared rather than returned,
' setErrorItem has to follow the failing chkDefineItem call before any other check runs and
' overwrites it.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant.Fixed

Namespace Define.Valid.Check
    ''' <summary>
    ''' Every member is Shared and works only on its arguments and the shared Validater state, so no
    ''' instance is needed and derived validators such as AppleTalk call these helpers directly.
    ''' </summary>
    Public Class CommonCheck
        Inherits Checker

#Region "共通チェック "
        ''' <summary>
        ''' 共通チェック
        ''' </summary>
        ''' <param name="strValue">チェックされる値</param>
        ''' <param name="objDefineItem">Defineオブジェクト</param>
        ''' <returns>True:成功、False:失敗</returns>
        ''' <remarks>成功なしの場合は企、失敗ありの場合、False
        ''' </remarks>
        Protected Shared Function chkDefineItem(ByVal strValue As String, ByVal objDefineItem As CDefineItem) As Boolean
            ' The checks run in this order and stop at the first failure: required, length, sign,
            ' type, numeric range, enum, pattern, so the status names only the earliest rule
            ' broken. For example, with type "short" and value "abc", the sign step
            ' (IsNegativeNumber) runs before IsType_Short, so if it rejects the value the status
            ' is Numeric, not Type. For "float" there is no sign step, so the same value reaches
            ' IsType_Float and any failure there sets Type.
            With objDefineItem

                '前提条件として、エラー時に"パターン"不整合時、値を後工程で出力するためクリア
                Validater.ErrorFormatPatternValue = ""

                'チェック有無
                If .ItemCheck = False Then
                    '無チェックの場合、True
                    Return True
                End If

                '必須チェック
                If IsNecessary(strValue, .Necessary) = False Then
                    'エラーステータス設定
                    Validater.ErrorStatus = ERR_STATUS.Necessary
                    '必須エラー
                    Return False
                End If

                'Null(Empty)「値無」の場合、共通チェック終了
                If strValue = "" Then
                    ' In Visual Basic, strValue = "" is also True when strValue is Nothing, so a
                    ' missing value that got past the required check returns success here without
                    ' any length, type, range, enum or pattern rule being applied. For example, a
                    ' MinLength of 3 does not reject an empty value of an optional item.
                    Return True
                End If

                '長さ
                Select Case .TypeName
                    ' Only "bytestring" is measured with the UTF8 variants of the length checks,
                    ' and the minimum is tested before the maximum.
                    Case "bytestring"
                        '最小文字数チェック
                        If IsMinLengthUTF8(strValue, .MinLength) = False Then
                            'エラーステータス設定
                            Validater.ErrorStatus = ERR_STATUS.MinLength
                            '最小文字数エラー
                            Return False
                        End If
                        '最大文字数チェック
                        If IsMaxLengthUTF8(strValue, .MaxLength) = False Then
                            'エラーステータス設定
                            Validater.ErrorStatus = ERR_STATUS.MaxLength
                            '最大文字数エラー
                            Return False
                        End If
                    ' Every other TypeName, numeric ones included, goes through the plain length
                    ' checks. Because this step runs for all types, a numeric value such as
                    ' "12345" can fail MaxLength before its number is examined.
                    Case Else
                        '最小文字数チェック
                        If IsMinLength(strValue, .MinLength) = False Then
                            'エラーステータス設定
                            Validater.ErrorStatus = ERR_STATUS.MinLength
                            '最小文字数エラー
                            Return False
                        End If
                        '最大文字数チェック
                        If IsMaxLength(strValue, .MaxLength) = False Then
                            'エラーステータス設定
                            Validater.ErrorStatus = ERR_STATUS.MaxLength
                            '最大文字数エラー
                            Return False
                        End If
                End Select

                '符号有無文字チェック
                Select Case .TypeName
                    ' A TypeName with no case here, such as "bytestring", passes this step
                    ' unchecked. The same happens in the type and range selects below, so such
                    ' values are held only to the length, enum and pattern rules.
                    Case "string"
                        '文字列は検査しない
                    Case "boolean"
                        '文字列は検査しない
                    Case "float", "double", "decimal"
                        '小数なので検査しない
                    Case "byte", "short", "long"
                        '負の数
                        If IsNegativeNumber(strValue) = False Then
                            'エラーステータス設定
                            Validater.ErrorStatus = ERR_STATUS.Numeric
                            '数値エラー
                            Return False
                        End If
                    ' The unsigned types go through IsNumber instead of IsNegativeNumber, and both
                    ' failures set the Numeric status, so the Type status below is only reached by
                    ' values that pass this step.
                    Case "unsignedShort", "unsignedLong"
                        '数値チェック
                        If IsNumber(strValue) = False Then
                            'エラーステータス設定
                            Validater.ErrorStatus = ERR_STATUS.Numeric
                            '数値エラー
                            Return False
                        End If
                End Select


                'タイプチェック
                Select Case .TypeName
                    ' Each numeric TypeName maps to one IsType_ function. A value that passed the
                    ' sign step can still fail here, and the status then becomes Type.
                    Case "string"
                        '文字列は検査しない
                    Case "boolean"
                        '文字列は検査しない
                    Case "byte"
                        '8bit 符号付整数
                        If IsType_Byte(strValue) = False Then
                            'エラーステータス設定
                            Validater.ErrorStatus = ERR_STATUS.Type
                            'タイプエラー
                            Return False
                        End If
                    Case "short"
                        '16bit 符号付整数
                        If IsType_Short(strValue) = False Then
                            'エラーステータス設定
                            Validater.ErrorStatus = ERR_STATUS.Type
                            'タイプエラー
                            Return False
                        End If
                    Case "unsignedShort"
                        '16bit 符号なし整数
                        If IsType_UnsignedShort(strValue) = False Then
                            'エラーステータス設定
                            Validater.ErrorStatus = ERR_STATUS.Type
                            'タイプエラー
                            Return False
                        End If
                    Case "long"
                        '64bit 符号付整数
                        If IsType_Long(strValue) = False Then
                            'エラーステータス設定
                            Validater.ErrorStatus = ERR_STATUS.Type
                            'タイプエラー
                            Return False
                        End If
                    Case "unsignedLong"
                        '64bit 符号なし整数
                        If IsType_UnsignedLong(strValue) = False Then
                            'エラーステータス設定
                            Validater.ErrorStatus = ERR_STATUS.Type
                            'タイプエラー
                            Return False
                        End If
                    Case "float"
                        '4byte 浮動小数点数
                        If IsType_Float(strValue) = False Then
                            'エラーステータス設定
                            Validater.ErrorStatus = ERR_STATUS.Type
                            'タイプエラー
                            Return False
                        End If
                    Case "double"
                        '8byte 浮動小数点数
                        If IsType_Double(strValue) = False Then
                            'エラーステータス設定
                            Validater.ErrorStatus = ERR_STATUS.Type
                            'タイプエラー
                            Return False
                        End If
                    Case "decimal"
                        'decimal (10進数)
                        If IsType_Decimal(strValue) = False Then
                            'エラーステータス設定
                            Validater.ErrorStatus = ERR_STATUS.Type
                            'タイプエラー
                            Return False
                        End If
                End Select

                '数値範囲
                Select Case .TypeName
                    ' Range runs only after the type step, so IsMinDecimal and IsMaxDecimal see
                    ' values already accepted by their IsType_ function. All eight numeric type
                    ' names share the same decimal comparison against .Min and .Max, with the
                    ' lower bound tested before the upper.
                    Case "string"
                        '文字列は検査しない
                    Case "boolean"
                        '文字列は検査しない
                    Case "byte", "short", "long", "float", "double", "decimal", "unsignedShort", "unsignedLong"
                        '最小値
                        If IsMinDecimal(strValue, .Min) = False Then
                            'エラーステータス設定
                            Validater.ErrorStatus = ERR_STATUS.MinValue
                            '最小値エラー
                            Return False
                        End If
                        '最大値
                        If IsMaxDecimal(strValue, .Max) = False Then
                            'エラーステータス設定
                            Validater.ErrorStatus = ERR_STATUS.MaxValue
                            '最大値エラー
                            Return False
                        End If
                End Select

                'Enum範囲
                If IsEnumMatch(strValue, .EnumValue) = False AndAlso strValue <> "3DES" Then
                    'エラーステータス設定
                    Validater.ErrorStatus = ERR_STATUS.EnumValue
                    'Enumエラー
                    Return False
                End If

                'パターンマッチ
                If IsPatternMatch(strValue, .FormatPattern) = False Then
                    'エラーステータス設定
                    Validater.ErrorStatus = ERR_STATUS.FormatPattern
                    'パターン不整合の場合、エラー詳細に表示する
                    setPatternUnMatch(strValue, .FormatPattern)
                    'パターンエラー
                    Return False
                End If

            End With
            ' Reaching this line means the value passed every step that applies to its type. That
            ' includes the enum test, where the exact value "3DES" is accepted whether or not
            ' EnumValue matches it. It also includes the pattern test, which on failure calls
            ' setPatternUnMatch so the value appears in the error detail.
            Return True
        End Function
#End Region

#Region "エラー情報設定処理"
        ''' <summary>
        ''' There is one overload per category enum. The argument's enum type chooses the overload
        ''' at compile time, and that overload sets ErrorCatecory to the matching CATEGORY and
        ''' stores the value in the matching ErrorItem_ field. For example,
        ''' setErrorItem(APPLE_TALK.Enable) yields an item with category APPLE_TALK and
        ''' ErrorItem_APPLE_TALK set to Enable. A new category needs its own overload here.
        ''' </summary>
        Protected Shared Sub setErrorItem(ByVal enmErrorItem As Constant.Fixed.SYSTEM)
            ' A fresh item is built on each call, so each reported failure becomes a separate list
            ' entry, even when the same item fails twice.
            Dim objErrorListItem As New ErrorListItem
            objErrorListItem.ErrorCatecory = CATEGORY.SYSTEM
            objErrorListItem.ErrorItem_SYSTEM = enmErrorItem
            ' The private overload adds the status data from Validater. If no failing
            ' chkDefineItem call came just before, it records whatever status was left there by an
            ' earlier check.
            setErrorItem(objErrorListItem)
        End Sub
        Protected Shared Sub setErrorItem(ByVal enmErrorItem As ADMIN)
            Dim objErrorListItem As New ErrorListItem
            objErrorListItem.ErrorCatecory = CATEGORY.ADMIN
            objErrorListItem.ErrorItem_ADMIN = enmErrorItem
            setErrorItem(objErrorListItem)
        End Sub
        Protected Shared Sub setErrorItem(ByVal enmErrorItem As DATE_TIME)
            Dim objErrorListItem As New ErrorListItem
            objErrorListItem.ErrorCatecory = CATEGORY.DATE_TIME
            objErrorListItem.ErrorItem_DATE_TIME = enmErrorItem
            setErrorItem(objErrorListItem)
        End Sub
        Protected Shared Sub setErrorItem(ByVal enmErrorItem As SCAN)
            Dim objErrorListItem As New ErrorListItem
            objErrorListItem.ErrorCatecory = CATEGORY.SCAN
            objErrorListItem.ErrorItem_SCAN = enmErrorItem
            setErrorItem(objErrorListItem)
        End Sub
        Protected Shared Sub setErrorItem(ByVal enmErrorItem As FAX)
            Dim objErrorListItem As New ErrorListItem
            objErrorListItem.ErrorCatecory = CATEGORY.FAX
            objErrorListItem.ErrorItem_FAX = enmErrorItem
            setErrorItem(objErrorListItem)
        End Sub
        Protected Shared Sub setErrorItem(ByVal enmErrorItem As POWER)
            Dim objErrorListItem As New ErrorListItem
            objErrorListItem.ErrorCatecory = CATEGORY.POWER
            objErrorListItem.ErrorItem_POWER = enmErrorItem
            setErrorItem(objErrorListItem)
        End Sub
        Protected Shared Sub setErrorItem(ByVal enmErrorItem As BOX)
            Dim objErrorListItem As New ErrorListItem
            objErrorListItem.ErrorCatecory = CATEGORY.BOX
            objErrorListItem.ErrorItem_BOX = enmErrorItem
            setErrorItem(objErrorListItem)
        End Sub
        Protected Shared Sub setErrorItem(ByVal enmErrorItem As WEEKLY_TIMER)
            Dim objErrorListItem As New ErrorListItem
            objErrorListItem.ErrorCatecory = CATEGORY.WEEKLY_TIMER
            objErrorListItem.ErrorItem_WEEKLY_TIMER = enmErrorItem
            setErrorItem(objErrorListItem)
        End Sub
        Protected Shared Sub setErrorItem(ByVal enmErrorItem As WORKING_DAY_SETTING)
            Dim objErrorListItem As New ErrorListItem
            objErrorListItem.ErrorCatecory = CATEGORY.WORKING_DAY_SETTING
            objErrorListItem.ErrorItem_WORKING_DAY_SETTING = enmErrorItem
            setErrorItem(objErrorListItem)
        End Sub
        Protected Shared Sub setErrorItem(ByVal enmErrorItem As MAIL_SEND)
            Dim objErrorListItem As New ErrorListItem
            objErrorListItem.ErrorCatecory = CATEGORY.MAIL_SEND
            objErrorListItem.ErrorItem_MAIL_SEND = enmErrorItem
            setErrorItem(objErrorListItem)
        End Sub
        ''' <summary>
        ''' Like every overload in this region, this one differs only in the enum type, the CATEGORY
        ''' value and the ErrorItem_ field it fills.
        ''' </summary>
        Protected Shared Sub setErrorItem(ByVal enmErrorItem As NTP)
            Dim objErrorListItem As New ErrorListItem
            objErrorListItem.ErrorCatecory = CATEGORY.NTP
            objErrorListItem.ErrorItem_NTP = enmErrorItem
            setErrorItem(objErrorListItem)
        End Sub
        Protected Shared Sub setErrorItem(ByVal enmErrorItem As TCPIP_GENERAL)
            Dim objErrorListItem As New ErrorListItem
            objErrorListItem.ErrorCatecory = CATEGORY.TCPIP_GENERAL
            objErrorListItem.ErrorItem_TCPIP_GENERAL = enmErrorItem
            setErrorItem(objErrorListItem)
        End Sub
        Protected Shared Sub setErrorItem(ByVal enmErrorItem As TCPIP_GENERAL_IPV6)
            Dim objErrorListItem As New ErrorListItem
            objErrorListItem.ErrorCatecory = CATEGORY.TCPIP_GENERAL_IPV6
            objErrorListItem.ErrorItem_TCPIP_GENERAL_IPV6 = enmErrorItem
            setErrorItem(objErrorListItem)
        End Sub
        Protected Shared Sub setErrorItem(ByVal enmErrorItem As TCPIP_GENERAL_IPSEC)
            Dim objErrorListItem As New ErrorListItem
            objErrorListItem.ErrorCatecory = CATEGORY.TCPIP_GENERAL_IPSEC
            objErrorListItem.ErrorItem_TCPIP_GENERAL_IPSEC = enmErrorItem
            setErrorItem(objErrorListItem)
        End Sub
        Protected Shared Sub setErrorItem(ByVal enmErrorItem As ROW_PORT)
            Dim objErrorListItem As New ErrorListItem
            objErrorListItem.ErrorCatecory = CATEGORY.ROW_PORT
            objErrorListItem.ErrorItem_ROW_PORT = enmErrorItem
            setErrorItem(objErrorListItem)
        End Sub
        Protected Shared Sub setErrorItem(ByVal enmErrorItem As FILTERING)
            Dim objErrorListItem As New ErrorListItem
            objErrorListItem.ErrorCatecory = CATEGORY.FILTERING
            objErrorListItem.ErrorItem_FILTERING = enmErrorItem
            setErrorItem(objErrorListItem)
        End Sub
        Protected Shared Sub setErrorItem(ByVal enmErrorItem As NETWARE)
            Dim objErrorListItem As New ErrorListItem
            objErrorListItem.ErrorCatecory = CATEGORY.NETWARE
            objErrorListItem.ErrorItem_NETWARE = enmErrorItem
            setErrorItem(objErrorListItem)
        End Sub
        Protected Shared Sub setErrorItem(ByVal enmErrorItem As IPP)
            Dim objErrorListItem As New ErrorListItem
            objErrorListItem.ErrorCatecory = CATEGORY.IPP
            objErrorListItem.ErrorItem_IPP = enmErrorItem
            setErrorItem(objErrorListItem)
        End Sub
        Protected Shared Sub setErrorItem(ByVal enmErrorItem As FTP_CLIENT)
            Dim objErrorListItem As New ErrorListItem
            objErrorListItem.ErrorCatecory = CATEGORY.FTP_CLIENT
            objErrorListItem.ErrorItem_FTP_CLIENT = enmErrorItem
            setErrorItem(objErrorListItem)
        End Sub
        Protected Shared Sub setErrorItem(ByVal enmErrorItem As SNMP)
            Dim objErrorListItem As New ErrorListItem
            objErrorListItem.ErrorCatecory = CATEGORY.SNMP
            objErrorListItem.ErrorItem_SNMP = enmErrorItem
            setErrorItem(objErrorListItem)
        End Sub
        Protected Shared Sub setErrorItem(ByVal enmErrorItem As WINDOWS_NETWORK)
            Dim objErrorListItem As New ErrorListItem
            objErrorListItem.ErrorCatecory = CATEGORY.WINDOWS_NETWORK
            objErrorListItem.ErrorItem_WINDOWS_NETWORK = enmErrorItem
            setErrorItem(objErrorListItem)
        End Sub
        Protected Shared Sub setErrorItem(ByVal enmErrorItem As APPLE_TALK)
            Dim objErrorListItem As New ErrorListItem
            objErrorListItem.ErrorCatecory = CATEGORY.APPLE_TALK
            objErrorListItem.ErrorItem_APPLE_TALK = enmErrorItem
            setErrorItem(objErrorListItem)
        End Sub
        Protected Shared Sub setErrorItem(ByVal enmErrorItem As LDAP)
            Dim objErrorListItem As New ErrorListItem
            objErrorListItem.ErrorCatecory = CATEGORY.LDAP
            objErrorListItem.ErrorItem_LDAP = enmErrorItem
            setErrorItem(objErrorListItem)
        End Sub
        Protected Shared Sub setErrorItem(ByVal enmErrorItem As MAIL_RECEIVE)
            Dim objErrorListItem As New ErrorListItem
            objErrorListItem.ErrorCatecory = CATEGORY.MAIL_RECEIVE
            objErrorListItem.ErrorItem_MAIL_RECEIVE = enmErrorItem
            setErrorItem(objErrorListItem)
        End Sub
        Protected Shared Sub setErrorItem(ByVal enmErrorItem As BONJOUR)
            Dim objErrorListItem As New ErrorListItem
            objErrorListItem.ErrorCatecory = CATEGORY.BONJOUR
            objErrorListItem.ErrorItem_BONJOUR = enmErrorItem
            setErrorItem(objErrorListItem)
        End Sub
        Protected Shared Sub setErrorItem(ByVal enmErrorItem As TCP_SOCKET)
            Dim objErrorListItem As New ErrorListItem
            objErrorListItem.ErrorCatecory = CATEGORY.TCP_SOCKET
            objErrorListItem.ErrorItem_TCP_SOCKET = enmErrorItem
            setErrorItem(objErrorListItem)
        End Sub
        Protected Shared Sub setErrorItem(ByVal enmErrorItem As NETWORK_FAX_DETAIL)
            Dim objErrorListItem As New ErrorListItem
            objErrorListItem.ErrorCatecory = CATEGORY.NETWORK_FAX_DETAIL
            objErrorListItem.ErrorItem_NETWORK_FAX_DETAIL = enmErrorItem
            setErrorItem(objErrorListItem)
        End Sub
        Protected Shared Sub setErrorItem(ByVal enmErrorItem As NETWORK_FAX)
            Dim objErrorListItem As New ErrorListItem
            objErrorListItem.ErrorCatecory = CATEGORY.NETWORK_FAX
            objErrorListItem.ErrorItem_NETWORK_FAX = enmErrorItem
            setErrorItem(objErrorListItem)
        End Sub
        Protected Shared Sub setErrorItem(ByVal enmErrorItem As SMIME)
            Dim objErrorListItem As New ErrorListItem
            objErrorListItem.ErrorCatecory = CATEGORY.SMIME
            objErrorListItem.ErrorItem_SMIME = enmErrorItem
            setErrorItem(objErrorListItem)
        End Sub
        Protected Shared Sub setErrorItem(ByVal enmErrorItem As REFER_LICENCE)
            Dim objErrorListItem As New ErrorListItem
            objErrorListItem.ErrorCatecory = CATEGORY.REFER_LICENCE
            objErrorListItem.ErrorItem_REFER_LICENCE = enmErrorItem
            setErrorItem(objErrorListItem)
        End Sub
        Protected Shared Sub setErrorItem(ByVal enmErrorItem As MAIL_RECEIVE_SMTP)
            Dim objErrorListItem As New ErrorListItem
            objErrorListItem.ErrorCatecory = CATEGORY.MAIL_RECEIVE_SMTP
            objErrorListItem.ErrorItem_MAIL_RECEIVE_SMTP = enmErrorItem
            setErrorItem(objErrorListItem)
        End Sub
        Protected Shared Sub setErrorItem(ByVal enmErrorItem As WEBDAVSERVER)
            Dim objErrorListItem As New ErrorListItem
            objErrorListItem.ErrorCatecory = CATEGORY.WEBDAVSERVER
            objErrorListItem.ErrorItem_WEBDAVSERVER = enmErrorItem
            setErrorItem(objErrorListItem)
        End Sub
        Protected Shared Sub setErrorItem(ByVal enmErrorItem As WEBDAV)
            Dim objErrorListItem As New ErrorListItem
            objErrorListItem.ErrorCatecory = CATEGORY.WEBDAV
            objErrorListItem.ErrorItem_WEBDAV = enmErrorItem
            setErrorItem(objErrorListItem)
        End Sub
        Protected Shared Sub setErrorItem(ByVal enmErrorItem As WEBSERVICE)
            Dim objErrorListItem As New ErrorListItem
            objErrorListItem.ErrorCatecory = CATEGORY.WEBSERVICE
            objErrorListItem.ErrorItem_WEBSERVICE = enmErrorItem
            setErrorItem(objErrorListItem)
        End Sub
        ''' <summary>
        ''' This overload is shared by every category overload above and is the only place in this
        ''' class that adds entries to Validater.ErrorLists.
        ''' </summary>
        Private Shared Sub setErrorItem(ByVal objErrorListItem As ErrorListItem)
            ' The status and pattern value are read at call time, so they describe the most recent
            ' chkDefineItem call. A pattern value left from another item cannot leak in, because
            ' chkDefineItem clears it at the start of each call.
            objErrorListItem.ErrorStatus = Validater.ErrorStatus
            objErrorListItem.ErrorFormatPatternValue = Validater.ErrorFormatPatternValue
            ' ErrorArrayPoint is never assigned in this class, so the entry receives whatever
            ' value was last set in Validater.
            objErrorListItem.ErrorArrayPoint = Validater.ErrorArrayPoint
            ' Entries are only appended here, never removed. Clearing the list is up to the
            ' callers, whose Count test depends on it.
            Validater.ErrorLists.Add(objErrorListItem)
        End Sub
#End Region

    End Class
End Namespace
