' Checks a mail-receive network setting object against a matching definition object, one setting
' at a time, and reports whether every checked item passed. The single method clears the shared
' Validater.ErrorLists and passes each pair of values to the inherited chkDefineItem. It records
' the key of each failing item with setErrorItem, and its Boolean result depends only on whether
' that list ended up empty.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Valid.Check

Namespace Define.Valid.DeviceInfoDetail

    Public Class MailReceive

        Inherits CommonCheck


        ' メール受信
        Public Shared Function Valids(ByVal objCheckObject As DataObjectV511s.Device.AdminSetting.Network.CMailReceive, _
                                      ByVal objDefObject As Objects.DeviceInfoDetail.CMailReceive) As Boolean
            ' The error list is shared state. Clearing it first means the result and the list
            ' reflect only this call, and any errors from an earlier call are lost, so callers
            ' must read the list before calling again.
            Validater.ErrorLists.Clear()

            ' Every item is checked even after one fails, so the list gathers all failing keys
            ' rather than stopping at the first.
            With objCheckObject

                ' メール受信
                '有効/無効の定義
                If chkDefineItem(.Enable, objDefObject.Enable) = False Then
                    setErrorItem(Constant.Fixed.MAIL_RECEIVE.Enable)
                End If
                'サーバアドレス
                If chkDefineItem(.ServerAddress, objDefObject.ServerAddress) = False Then
                    setErrorItem(Constant.Fixed.MAIL_RECEIVE.ServerAddress)
                End If
                'ポート番号
                If chkDefineItem(.PortNo, objDefObject.PortNo) = False Then
                    setErrorItem(Constant.Fixed.MAIL_RECEIVE.PortNo)
                End If
                'ログイン名
                If chkDefineItem(.User, objDefObject.User) = False Then
                    setErrorItem(Constant.Fixed.MAIL_RECEIVE.User)
                End If
                'パスワード
                If .IsPasswordEnable = True Then
                    If chkDefineItem(.Password, objDefObject.Password) = False Then
                        setErrorItem(Constant.Fixed.MAIL_RECEIVE.Password)
                    End If
                End If
                'タイムアウト
                If chkDefineItem(.TimeOut, objDefObject.TimeOut) = False Then
                    setErrorItem(Constant.Fixed.MAIL_RECEIVE.TimeOut)
                End If
                'APOP認証
                If chkDefineItem(.Apop, objDefObject.Apop) = False Then
                    setErrorItem(Constant.Fixed.MAIL_RECEIVE.Apop)
                End If
                'SMTPのSSL/TSL
                If chkDefineItem(.UserSslTsl, objDefObject.UserSslTsl) = False Then
                    setErrorItem(Constant.Fixed.MAIL_RECEIVE.UserSslTsl)
                End If
                '証明書
                'フル証明書の有効期限のチェック
                If chkDefineItem(.VerificationStrength.ExpirationDate, objDefObject.VerificationStrength.ExpirationDate) = False Then
                    setErrorItem(Constant.Fixed.MAIL_RECEIVE.ExpirationDate)
                End If
                '鍵の長さチェック
                If chkDefineItem(.VerificationStrength.CN, objDefObject.VerificationStrength.CN) = False Then
                    setErrorItem(Constant.Fixed.MAIL_RECEIVE.CN)
                End If
                '種類のチェック
                If chkDefineItem(.VerificationStrength.KeyDirections, objDefObject.VerificationStrength.KeyDirections) = False Then
                    setErrorItem(Constant.Fixed.MAIL_RECEIVE.KeyDirections)
                End If
                '出所のチェック
                If chkDefineItem(.VerificationStrength.Chain, objDefObject.VerificationStrength.Chain) = False Then
                    setErrorItem(Constant.Fixed.MAIL_RECEIVE.Chain)
                End If
                '失効確認のチェック
                If chkDefineItem(.VerificationStrength.LapseConfirmation, objDefObject.VerificationStrength.LapseConfirmation) = False Then
                    setErrorItem(Constant.Fixed.MAIL_RECEIVE.LapseConfirmation)
                End If
                'SSL/TSLポート
                If chkDefineItem(.SslTslPortNo, objDefObject.SslTslPortNo) = False Then
                    setErrorItem(Constant.Fixed.MAIL_RECEIVE.SslTslPortNo)
                End If
                '受信結果出力
                If chkDefineItem(.MdnResult, objDefObject.MdnResult) = False Then
                    setErrorItem(Constant.Fixed.MAIL_RECEIVE.MdnResult)
                End If

                ' Inside this inner With, .Enable and .PollingInterval refer to the members of
                ' AutoReceiveCheck, not the outer Enable, while the definition side spells out its
                ' full path.
                With .AutoReceiveCheck
                    '自動受信を行う
                    If chkDefineItem(.Enable, objDefObject.AutoReceiveCheck.Enable) = False Then
                        setErrorItem(Constant.Fixed.MAIL_RECEIVE.AutoReceiveCheck_Enable)
                    End If

                    '自動受信取得間隔（分）
                    If chkDefineItem(.PollingInterval, objDefObject.AutoReceiveCheck.PollingInterval) = False Then
                        setErrorItem(Constant.Fixed.MAIL_RECEIVE.AutoReceiveCheck_PollingInterval)
                    End If
                End With

            End With

            ' For example, if only the port and timeout checks fail, the list holds two keys and
            ' the function returns False; with no failures it falls through and returns True.
            If Validater.ErrorLists.Count > 0 Then
                Return False
            End If

            Return True
        End Function


    End Class


End Namespace
