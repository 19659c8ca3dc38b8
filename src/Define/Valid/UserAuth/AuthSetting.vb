' Checks an authentication settings object against a definition object, field by field, using the
' inherited chkDefineItem. Fields are checked in a fixed order: common mode, then auth mode, then
' the server sub-settings, then card mode. The first field that fails has its code written to the
' shared Validater.ErrorItem_AUTH_SETTING, and Valid returns False without looking at the fields
' after it. Two home-address fields only record their code and let checking go on, so a True
' result can still leave an item code set. Server sub-settings are checked only for the "Server"
' auth type, and the auth type itself is not checked for "MiddleServer".
Option Explicit On
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Valid.Check
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant.Fixed
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Auth

Namespace Define.Valid.UserAuth

    ''' <summary>
    ''' 認証設定 定義チェッククラス.
    ''' </summary>
    Public Class AuthSetting
        Inherits CommonCheck

#Region "認証設定 定義チェック"
        ''' <summary>
        ''' 定義チェック[認証設定]
        ''' </summary>
        Public Shared Function Valid(ByVal objCheckObject As DataObjectV511s.Device.UserAuth.CAuthSetting, _
                                    ByVal objDefObject As CAuthSetting) As Boolean


            '----------------------------------------------------------------------------
            'チェックオブジェクト
            '----------------------------------------------------------------------------
            With objCheckObject
                '------------------------------------------------------------------------
                '全器種共通
                '------------------------------------------------------------------------
                '認証共通設定
                With .CommonMode
                    'エラー動作設定(LimitAction)
                    If chkDefineItem(.LimitAction, objDefObject.CommonMode.LimitAction) = False Then
                        ' The shared Validater.ErrorItem_AUTH_SETTING is the only record of which
                        ' field failed. Each failing branch writes its own item code and returns
                        ' at once, so the first mismatch in this fixed order is the one reported
                        ' and later fields go unchecked.
                        Validater.ErrorItem_AUTH_SETTING = AUTH_SETTING.CommonMode_LimitAction
                        Return False
                    End If
                    'エラー動作設定(NoAuthPrintOn)
                    If chkDefineItem(.NoAuthPrintOn, objDefObject.CommonMode.NoAuthPrintOn) = False Then
                        Validater.ErrorItem_AUTH_SETTING = AUTH_SETTING.CommonMode_NoAuthPrintOn
                        Return False
                    End If
                    'エラー動作設定(NoAuthPullScanOn)
                    If chkDefineItem(.NoAuthPullScanOn, objDefObject.CommonMode.NoAuthPullScanOn) = False Then
                        Validater.ErrorItem_AUTH_SETTING = AUTH_SETTING.CommonMode_NoAuthPullScanOn
                        Return False
                    End If
                    'エラー動作設定(LogoutDisplaySetting)
                    If chkDefineItem(.LogoutDisplaySetting, objDefObject.CommonMode.LogoutDisplaySetting) = False Then
                        Validater.ErrorItem_AUTH_SETTING = AUTH_SETTING.CommonMode_LogoutDisplaySetting
                        Return False
                    End If

                End With

                '認証モード
                With .AuthMode

                    'Middle Serverの場合はチェックしない
                    'エラー動作設定(AuthType)
                    If .AuthType = "MiddleServer" Then

                    ElseIf chkDefineItem(.AuthType, objDefObject.AuthMode.AuthType) = False Then
                        ' This line runs only when AuthType is not "MiddleServer" under the =
                        ' comparison. A "MiddleServer" value passes without the definition being
                        ' consulted, so it is accepted even if the definition would not list it.
                        Validater.ErrorItem_AUTH_SETTING = AUTH_SETTING.AuthMode_AuthType
                        Return False
                    End If

                    'エラー動作設定(ListOn)
                    If chkDefineItem(.ListOn, objDefObject.AuthMode.ListOn) = False Then
                        Validater.ErrorItem_AUTH_SETTING = AUTH_SETTING.AuthMode_ListOn
                        Return False
                    End If

                    'エラー動作設定(PublicUser)
                    If chkDefineItem(.PublicUser, objDefObject.AuthMode.PublicUser) = False Then
                        Validater.ErrorItem_AUTH_SETTING = AUTH_SETTING.AuthMode_PublicUser
                        Return False
                    End If

                    'エラー動作設定(PublicUserDefaultLogin)
                    If chkDefineItem(.PublicUserDefaultLogin, objDefObject.AuthMode.PublicUserDefaultLogin) = False Then
                        Validater.ErrorItem_AUTH_SETTING = AUTH_SETTING.AuthMode_PublicUser
                        Return False
                    End If

                    'エラー動作設定(BoxAdmin)
                    If chkDefineItem(.BoxAdmin, objDefObject.AuthMode.BoxAdmin) = False Then
                        Validater.ErrorItem_AUTH_SETTING = AUTH_SETTING.AuthMode_BoxAdmin
                        Return False
                    End If

                    '個人ホーム機種であっても、全体設定取得では
                    '個人ホーム関連の取得は行わないため、戻り値には影響させない
                    If chkDefineItem(.EnableHomeAddress, objDefObject.AuthMode.EnableHomeAddress) = False Then
                        ' There is no Return here, so Valid carries on and can still return True
                        ' with this item code left in Validater. Any later check that fails
                        ' overwrites it with its own code.
                        Validater.ErrorItem_AUTH_SETTING = AUTH_SETTING.AuthMode_EnableHomeAddress
                    End If

                    '個人ホーム機種であっても、全体設定取得では
                    '個人ホーム関連の取得は行わないため、戻り値には影響させない
                    If chkDefineItem(.SendAddressLimit, objDefObject.AuthMode.SendAddressLimit) = False Then
                        ' The same non-fatal rule as EnableHomeAddress applies here. If both fail,
                        ' this code replaces the earlier one.
                        Validater.ErrorItem_AUTH_SETTING = AUTH_SETTING.AuthMode_SendAddressLimit
                    End If
                    'サーバー設定あり
                    If .AuthType = "Server" Then
                        ' Server sub-settings are checked only when AuthType equals "Server"
                        ' exactly. For "MiddleServer" or any other type their contents are
                        ' ignored, whatever they hold.
                        With .ServerSetting

                            '再利用時間設定
                            If chkDefineItem(.ActiveDirectoryTicket.ReusableTime, objDefObject.AuthMode.ServerSetting.ActiveDirectoryTicket.ReusableTime) = False Then
                                Validater.ErrorItem_AUTH_SETTING = AUTH_SETTING.AuthMode_ServerSetting_ActiveDirectoryTicket_ReusableTime
                                Return False
                            End If

                            'USBスキャン機能利用
                            If chkDefineItem(.FunctionLimit.EnableScanToUsb, objDefObject.AuthMode.ServerSetting.FunctionLimit.ScanToUsb) = False Then
                                Validater.ErrorItem_AUTH_SETTING = AUTH_SETTING.AuthMode_ServerSetting_FunctionLimit_EnableScanToUsb
                                Return False
                            End If
                        End With
                    End If
                End With

                'カードモード
                With .TrackMode
                    'エラー動作設定(TrackType)
                    If chkDefineItem(.TrackType, objDefObject.TrackMode.TrackType) = False Then
                        ' Card mode is checked last, so a TrackType failure is reported only when
                        ' every earlier check that returns has passed.
                        Validater.ErrorItem_AUTH_SETTING = AUTH_SETTING.TrackMode_TrackType
                        Return False
                    End If
                End With


            End With

            ' This line is reached only when every check that returns has passed. The non-fatal
            ' home-address checks above may still have set an error item.
            Return True


        End Function

        ''' <summary>
        ''' アクティブ・ドメインチェック
        ''' </summary>
        Public Shared Function ValidDomainName(ByVal strActiveDirectoryDomain As String, _
                                               ByVal objDefObject As CAuthSetting) As Boolean
            ' Any domain and definition are accepted here: neither argument is read and the result
            ' is always True.
            Return True
        End Function
#End Region

    End Class

End Namespace
