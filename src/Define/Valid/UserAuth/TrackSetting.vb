' Validates one user's track settings against a definition object, stopping at the first mismatch
' and recording the failing field in ErrorItem_TRACK_SETTING. Which identity fields are required
' depends on the auth setting's track type. In "Password" mode the password and user information
' are forced to be required; otherwise the user name is required and may not be a reserved word.
' The forcing temporarily sets Necessary on the definition object and restores it afterwards. The
' print, send and box limits are then checked in order, and some limit values are checked only
' when their on/off flag is true.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Validater
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Valid.Check
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant

Namespace Define.Valid.UserAuth
Public Class TrackSetting
    Inherits CommonCheck

    ''' <summary>
    ''' objAuthSetting is read only for TrackMode.TrackType. objDefObject is modified during the
    ''' call and its Necessary flags are put back before each return.
    ''' </summary>
    Public Shared Function Valid(ByVal objAuthSetting As DataObjectV511s.Device.UserAuth.CAuthSetting, _
                                 ByVal objCheckObject As DataObjectV511s.Device.UserAuth.Parameter.CTrackSetting, _
                                 ByVal objDefObject As Define.Objects.Auth.CTrackSetting) As Boolean

        ' Holds the definition's original Necessary flag while it is overridden.
        Dim bwk_bln As Boolean
        ' Upper-cased copy of TrackName, so that reserved-word matching ignores case.
        Dim checkStr As String

        With objCheckObject

            'カウンター（ＩＤ）
            If chkDefineItem(.TrackID, objDefObject.TrackID) = False Then
                ErrorItem_TRACK_SETTING = Fixed.TRACK_SETTING.TrackID
                Return False
            End If

            '■Trackタイプチェック
            If objAuthSetting.TrackMode.TrackType = "Password" Then

                ' Necessary is saved and forced to True so that chkDefineItem treats the password
                ' as required in this mode, whatever the definition says.
                bwk_bln = objDefObject.TrackPassword.Necessary
                objDefObject.TrackPassword.Necessary = True
                'カウンター（パスワード）
                If chkDefineItem(.TrackPassword, objDefObject.TrackPassword) = False Then
                    ' The saved flag is restored on the failure path as well as after success;
                    ' otherwise the override would stay on the caller's definition object.
                    objDefObject.TrackPassword.Necessary = bwk_bln
                    ErrorItem_TRACK_SETTING = Fixed.TRACK_SETTING.TrackPassword
                    Return False
                End If
                objDefObject.TrackPassword.Necessary = bwk_bln

                bwk_bln = objDefObject.TrackInfo.Necessary
                objDefObject.TrackInfo.Necessary = True
                'カウンター（ユーザインフォメーション）
                If chkDefineItem(.TrackInfo, objDefObject.TrackInfo) = False Then
                    objDefObject.TrackInfo.Necessary = bwk_bln
                    ErrorItem_TRACK_SETTING = Fixed.TRACK_SETTING.TrackInfo
                    Return False
                End If
                objDefObject.TrackInfo.Necessary = bwk_bln

            Else
                ' Outside Password mode the user name is the required identity field instead, and
                ' TrackInfo is not checked at all.
                bwk_bln = objDefObject.TrackName.Necessary
                objDefObject.TrackName.Necessary = True
                'カウンター（ユーザーID）
                If chkDefineItem(.TrackName, objDefObject.TrackName) = False Then
                    objDefObject.TrackName.Necessary = bwk_bln
                    ErrorItem_TRACK_SETTING = Fixed.TRACK_SETTING.TrackName
                    Return False
                End If
                objDefObject.TrackName.Necessary = bwk_bln

                'TrackNameが設定されている場合のチェック
                If .TrackName <> "" Then
                    ' Public, BoxAdmin and Admin are rejected in any case. "admin" becomes
                    ' "ADMIN", matches a Case with an empty body and falls through to the error
                    ' below. A name such as "Guest" hits Case Else and jumps past the error.
                    checkStr = .TrackName.ToUpper()
                    Select Case checkStr
                        Case "Public".ToUpper()
                        Case "BoxAdmin".ToUpper()
                        Case "Admin".ToUpper()

                        Case Else
                            GoTo EndOfIf
                    End Select
                    ' ErrorStatus is set only for this reserved-name error, which gives the caller
                    ' a reason distinct from an ordinary definition mismatch.
                    ErrorStatus = Fixed.ERR_STATUS.TRACK_NAME_WORD
                    ErrorItem_TRACK_SETTING = Fixed.TRACK_SETTING.TrackName
                    Return False
                End If
EndOfIf:

                'カウンター（パスワード）
                If chkDefineItem(.TrackPassword, objDefObject.TrackPassword) = False Then
                    ' Here TrackPassword is checked with the definition's own Necessary flag, so
                    ' it is not forced to be required in this mode.
                    ErrorItem_TRACK_SETTING = Fixed.TRACK_SETTING.TrackPassword
                    Return False
                End If

            End If

            'カウンター（印刷枚数制限）
            With .TotalPrint

                'カウンター（印刷枚数制限） On/Off
                If chkDefineItem(.LimitOn, objDefObject.TotalPrint.LimitOn) = False Then
                    ErrorItem_TRACK_SETTING = Fixed.TRACK_SETTING.TotalPrint_LimitOn
                    Return False
                End If
                'カウンター（印刷枚数制限の数値 On/Offがtrueの時のみチェック）
                If .LimitOn.ToUpper() = "true".ToUpper() Then

                    ' Limit is validated only when LimitOn equals "true" in any letter case; with
                    ' the limit off, any Limit value is accepted.
                    If chkDefineItem(.Limit, objDefObject.TotalPrint.Limit) = False Then
                        ErrorItem_TRACK_SETTING = Fixed.TRACK_SETTING.TotalPrint_Limit
                        Return False
                    End If

                End If

            End With

            'カウンター（カラー印刷枚数制限）
            With .ColorPrint
                'カウンター（カラー印刷枚数制限） On/Off
                If chkDefineItem(.LimitOn, objDefObject.ColorPrint.LimitOn) = False Then
                    ErrorItem_TRACK_SETTING = Fixed.TRACK_SETTING.ColorPrint_LimitOn
                    Return False
                End If
                'カウンター（カラー印刷枚数制限の数値 On/Offがtrueの時のみチェック）
                If .LimitOn.ToUpper() = "true".ToUpper() Then

                    If chkDefineItem(.Limit, objDefObject.ColorPrint.Limit) = False Then
                        ErrorItem_TRACK_SETTING = Fixed.TRACK_SETTING.ColorPrint_Limit
                        Return False
                    End If

                End If

                'カウンター（カラー印刷枚数）
                If chkDefineItem(.Print, objDefObject.ColorPrint.Print) = False Then
                    ' The Print value is checked whatever LimitOn holds.
                    ErrorItem_TRACK_SETTING = Fixed.TRACK_SETTING.ColorPrint_Print
                    Return False
                End If

            End With

            'カウンター（モノクロ印刷枚数制限）
            With .BwPrint
                'カウンター（モノクロ印刷枚数制限） On/Off
                If chkDefineItem(.LimitOn, objDefObject.BwPrint.LimitOn) = False Then
                    ErrorItem_TRACK_SETTING = Fixed.TRACK_SETTING.BwPrint_LimitOn
                    Return False
                End If
                'カウンター（モノクロ印刷枚数制限の数値 On/Offがtrueの時のみチェック）
                If .LimitOn.ToUpper() = "true".ToUpper() Then

                    If chkDefineItem(.Limit, objDefObject.BwPrint.Limit) = False Then
                        ErrorItem_TRACK_SETTING = Fixed.TRACK_SETTING.BwPrint_Limit
                        Return False
                    End If

                End If

                'カウンター（モノクロ印刷枚数）
                If chkDefineItem(.Print, objDefObject.BwPrint.Print) = False Then
                    ErrorItem_TRACK_SETTING = Fixed.TRACK_SETTING.BwPrint_Print
                    Return False
                End If

            End With

            'カウンター（カラー送信枚数）
            With .ColorSend

                'カウンター（カラー送信枚数）
                If chkDefineItem(.Send, objDefObject.ColorSend.Send) = False Then
                    ErrorItem_TRACK_SETTING = Fixed.TRACK_SETTING.ColorSend_Send
                    Return False
                End If

            End With

            'カウンター（ボックス登録数制限）
            With .BoxNumberLimit

                'カウンター（ボックス登録数制限） On/Off
                If chkDefineItem(.LimitOn, objDefObject.BoxNumberLimit.LimitOn) = False Then
                    ErrorItem_TRACK_SETTING = Fixed.TRACK_SETTING.BoxNumberLimit_LimitOn
                    Return False
                End If

                'カウンター（ボックス登録数制限の数値）
                If chkDefineItem(.Limit, objDefObject.BoxNumberLimit.Limit) = False Then
                    ' Unlike the print limits, BoxNumberLimit.Limit is checked even when LimitOn
                    ' is not true.
                    ErrorItem_TRACK_SETTING = Fixed.TRACK_SETTING.BoxNumberLimit_Limit
                    Return False
                End If

            End With

        End With

        ' Reached only after every field passes; ErrorItem_TRACK_SETTING and ErrorStatus are left
        ' unchanged.
        Return True

    End Function

End Class
End Namespace
