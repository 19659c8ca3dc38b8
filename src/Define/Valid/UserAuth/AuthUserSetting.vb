' Validates one authentication user's settings against a definition object, field by field in a
' fixed order, using the inherited chkDefineItem. On the first failure it writes that item's code
' into the shared Validater.ErrorItem_AUTH_USER_SETTING and returns False, leaving the remaining
' fields unchecked. Besides the definition checks, it rejects user names reserved for plugin
' authentication modes. Print-count limits are checked only when their LimitOn flag reads "true"
' in any letter case. Each entry of the reference group list is checked against one shared group
' definition.
Option Explicit On
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Valid.Check
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant.Fixed
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Auth

Namespace Define.Valid.UserAuth

    ''' <summary>
    ''' The class holds only the shared Valid function and keeps no state of its own. Results leave
    ''' through the Boolean return and the shared Validater fields.
    ''' </summary>
    Public Class AuthUserSetting
        Inherits CommonCheck
#Region "認証ユーザー設定 定義チェック"
        ''' <summary>
        ''' 定義チェック[認証ユーザー設定]
        ''' </summary>
        Public Shared Function Valid(ByVal objCheckObject As DataObjectV511s.Device.UserAuth.Parameter.CAuthUserSetting, _
                                    ByVal objDefObject As CAuthUserSetting) As Boolean

            ' Index into ReferGroupList, used only by the group loop near the end.
            Dim intCount As Integer

            '----------------------------------------------------------------------------
            'チェックオブジェクト
            '----------------------------------------------------------------------------
            With objCheckObject
                '------------------------------------------------------------------------
                '全器種共通
                '------------------------------------------------------------------------
                '認証番号
                If chkDefineItem(.AuthNo, objDefObject.AuthNo) = False Then
                    ' Every failing branch follows this pattern: set the item code, then return
                    ' False. The first failing field in this order is therefore the one reported.
                    Validater.ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.AuthNo
                    Return False
                End If
                'ユーザー種類
                If chkDefineItem(.UserType, objDefObject.UserType) = False Then
                    Validater.ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.UserType
                    Return False
                End If
                'ユーザー名
                If chkDefineItem(.UserName, objDefObject.UserName) = False Then
                    Validater.ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.UserName
                    Return False
                End If

                'PluginAuthModeで使用されている名前かチェック
                If .UserName <> "" Then
                    ' This runs only after UserName has passed its definition check and is
                    ' non-empty. Both sides are upper-cased, so the match ignores letter case. For
                    ' example, "admin" becomes "ADMIN", which equals "Admin".ToUpper, and is
                    ' rejected, while "Admin1" is not in the list and passes.
                    Select Case .UserName.ToUpper
                        Case "Public".ToUpper _
                            , "BoxAdmin".ToUpper _
                            , "Admin".ToUpper
                            ' This branch also sets ErrorStatus to USER_NAME_WORD, which is what
                            ' marks the rejection as a reserved-name hit. The item code alone is
                            ' the same one a plain UserName definition failure records.
                            Validater.ErrorStatus = ERR_STATUS.USER_NAME_WORD
                            Validater.ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.UserName
                            Return False
                    End Select
                End If
                'パスワード
                If chkDefineItem(.Password, objDefObject.Password) = False Then
                    ' Password and the fields after it are checked only when the name is not
                    ' reserved, because that branch returns first.
                    Validater.ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.Password
                    Return False
                End If
                '所属先
                If chkDefineItem(.Address, objDefObject.Address) = False Then
                    Validater.ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.Address
                    Return False
                End If
                'カード
                If chkDefineItem(.TrackName, objDefObject.TrackName) = False Then
                    Validater.ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.TrackName
                    Return False
                End If

                'ファンクション制限
                With .FunctionLimit
                    '印刷（コピー／プリンター）
                    If chkDefineItem(.EnablePrint, objDefObject.FunctionLimit.EnablePrint) = False Then
                        ' Each function-limit flag is compared on its own and none depends on
                        ' another. Their order only decides which failure gets reported.
                        Validater.ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.FunctionLimit_EnablePrint
                        Return False
                    End If
                    'スキャン
                    If chkDefineItem(.EnableScan, objDefObject.FunctionLimit.EnableScan) = False Then
                        Validater.ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.FunctionLimit_EnableScan
                        Return False
                    End If
                    'プリントセンド
                    If chkDefineItem(.EnablePrintSend, objDefObject.FunctionLimit.EnablePrintSend) = False Then
                        Validater.ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.FunctionLimit_EnablePrintSend
                        Return False
                    End If
                    'コピー
                    If chkDefineItem(.EnableCopy, objDefObject.FunctionLimit.EnableCopy) = False Then
                        Validater.ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.FunctionLimit_EnableCopy
                        Return False
                    End If
                    'ファクス送信
                    If chkDefineItem(.EnableFaxSend, objDefObject.FunctionLimit.EnableFaxSend) = False Then
                        Validater.ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.FunctionLimit_EnableFaxSend
                        Return False
                    End If
                    'ボックス
                    If chkDefineItem(.EnableBox, objDefObject.FunctionLimit.EnableBox) = False Then
                        Validater.ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.FunctionLimit_EnableBox
                        Return False
                    End If
                    'USBスキャン機能利用
                    If chkDefineItem(.EnableScanToUsb, objDefObject.FunctionLimit.EnableScanToUsb) = False Then
                        Validater.ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.FunctionLimit_EnableScanToUsb
                        Return False
                    End If
                End With

                'BOXアクセス制限設定
                With .BoxNumberLimit
                    'BOXアクセス制限するか
                    If chkDefineItem(.LimitOn, objDefObject.BoxNumberLimit.LimitOn) = False Then
                        Validater.ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.BoxNumberLimit_LimitOn
                        Return False
                    End If
                    'BOXアクセス数
                    If chkDefineItem(.Limit, objDefObject.BoxNumberLimit.Limit) = False Then
                        ' Limit is checked whatever LimitOn holds, unlike the print-count limits
                        ' below. An out-of-definition count therefore fails even when the box
                        ' limit is switched off.
                        Validater.ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.BoxNumberLimit_Limit
                        Return False
                    End If
                End With

                '総印刷枚数制限
                With .TotalPrint
                    '総印刷枚数制限するか
                    If chkDefineItem(.LimitOn, objDefObject.TotalPrint.LimitOn) = False Then
                        Validater.ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.TotalPrint_LimitOn
                        Return False
                    End If
                    ' Only a LimitOn equal to "true" ignoring case, such as "True" or "TRUE",
                    ' makes Limit matter. With "false" or any other value that passed the
                    ' definition check, Limit is not examined and may hold anything.
                    If .LimitOn.ToUpper = "true".ToUpper Then

                        '制限する場合は、制限枚数が重要
                        If chkDefineItem(.Limit, objDefObject.TotalPrint.Limit) = False Then
                            Validater.ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.TotalPrint_Limit
                            Return False
                        End If
                    End If
                End With


                'カラー印刷枚数制限
                With .ColorPrint
                    'カラー枚数制限するか
                    If chkDefineItem(.LimitOn, objDefObject.ColorPrint.LimitOn) = False Then
                        Validater.ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.ColorPrint_LimitOn
                        Return False
                    End If
                    ' This is the same case-insensitive "true" gate as the total print limit. Only
                    ' the color Limit depends on it.
                    If .LimitOn.ToUpper = "true".ToUpper Then
                        '制限する場合は、制限枚数が重要
                        If chkDefineItem(.Limit, objDefObject.ColorPrint.Limit) = False Then
                            Validater.ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.ColorPrint_Limit
                            Return False
                        End If
                    End If

                    'カラー印刷
                    If chkDefineItem(.Print, objDefObject.ColorPrint.Print) = False Then
                        ' The color Print flag is checked whether or not the color limit is on,
                        ' after the optional Limit check.
                        Validater.ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.ColorPrint_Print
                        Return False
                    End If
                End With

                '白黒印刷枚数制限
                With .BwPrint
                    '白黒枚数制限するか
                    If chkDefineItem(.LimitOn, objDefObject.BwPrint.LimitOn) = False Then
                        Validater.ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.BwPrint_LimitOn
                        Return False
                    End If
                    ' The same gate applies to the black-and-white limit: "TRUE" checks Limit and
                    ' "false" skips it. Print below is always checked once LimitOn passes.
                    If .LimitOn.ToUpper = "true".ToUpper Then
                        '制限する場合は、制限枚数が重要
                        If chkDefineItem(.Limit, objDefObject.BwPrint.Limit) = False Then
                            Validater.ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.BwPrint_Limit
                            Return False
                        End If
                    End If

                    '白黒印刷
                    If chkDefineItem(.Print, objDefObject.BwPrint.Print) = False Then
                        Validater.ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.BwPrint_Print
                        Return False
                    End If
                End With

                'カラー送信
                With .ColorSend
                    'カラー送信するか
                    If chkDefineItem(.Send, objDefObject.ColorSend.Send) = False Then
                        ' Color send has only one field, and a failure here stops validation
                        ' before the reference licence settings are reached.
                        Validater.ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.ColorSend_Send
                        Return False
                    End If
                End With

                '閲覧オン/オフ設定
                With .ReferLicence
                    '閲覧レベル設定
                    With .ReferLevelSetting
                        '閲覧レベル設定の使用有無
                        If chkDefineItem(.EnableReferLevel, objDefObject.ReferLicence.ReferLevelSetting.EnableReferLevel) = False Then
                            Validater.ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.ReferLicence_ReferLevelSetting_EnableReferLevel
                            Return False
                        End If
                        '閲覧レベル
                        If chkDefineItem(.ReferLevel, objDefObject.ReferLicence.ReferLevelSetting.ReferLevel) = False Then
                            ' ReferLevel is checked even when EnableReferLevel is off, with no
                            ' gate like the one the print limits have.
                            Validater.ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.ReferLicence_ReferLevelSetting_ReferLevel
                            Return False
                        End If
                    End With


                    '閲覧グループ設定
                    With .ReferGroupSetting
                        '閲覧グループ設定の使用有無
                        If chkDefineItem(.EnableReferGroup, objDefObject.ReferLicence.ReferGroupSetting.EnableReferGroup) = False Then
                            Validater.ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.ReferLicence_ReferGroupSetting_EnableReferGroup
                            Return False
                        End If
                        '閲覧グループ設定
                        With .ReferGroupList
                            ' Each entry in the group list is checked against the same single
                            ' ReferLicenceGroup definition, so all entries share one rule for
                            ' ReferGroupNo and Enable. An empty list gives 0 To -1, so the loop
                            ' body never runs and the list passes. With three entries where the
                            ' second has a bad Enable, the first passes, the second fails and the
                            ' third is never checked. The item code does not say which index
                            ' failed.
                            For intCount = 0 To .Count - 1
                                If chkDefineItem(.Item(intCount).ReferGroupNo, objDefObject.ReferLicence.ReferGroupSetting.ReferGroupList.ReferLicenceGroup.ReferGroupNo) = False Then
                                    Validater.ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.ReferLicence_ReferGroupSetting_ReferGroupList_ReferLicenceGroup_ReferGroupNo
                                    Return False
                                End If
                                If chkDefineItem(.Item(intCount).Enable, objDefObject.ReferLicence.ReferGroupSetting.ReferGroupList.ReferLicenceGroup.Enable) = False Then
                                    Validater.ErrorItem_AUTH_USER_SETTING = AUTH_USER_SETTING.ReferLicence_ReferGroupSetting_ReferGroupList_ReferLicenceGroup_Enable
                                    Return False
                                End If
                            Next
                        End With
                    End With

                End With

            End With

            ' This line is reached only when every check above has passed, including every group
            ' list entry.
            Return True

        End Function

#End Region

    End Class

End Namespace
