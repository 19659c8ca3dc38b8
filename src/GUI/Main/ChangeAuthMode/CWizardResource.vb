' Turns an authentication setting into the localized text shown in the wizard, and holds the
' success and failure messages for writing the new mode. The messages are read from resources
' once, when the class's shared fields are first initialized.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth
Namespace GUI.Main.ChangeAuthMode
Public Class CWizardResource

    ''' <summary>
    ''' Shared fields are filled once per application domain, so a later change of resource culture
    ''' will not refresh them.
    ''' </summary>
    Public Shared SuccessMessage As String = CResource.GetResource("Complete_Write_NewAuthMode", "", "")
    Public Shared FailsMessage As String = CResource.GetResource("Failed_Write_NewAuthMode", "", "")

    ''' <summary>
    ''' 認証モードの表示文字列取得
    ''' </summary>
    ''' <param name="IsAuthTypeServer">接続位置タイプが"Server"かどうか</param>
    Public Shared Function GetAuthModeDisplayExpression(ByVal authSetting As CAuthSetting, ByVal IsAuthTypeServer As Boolean) As String


        ' A Nothing authSetting throws NullReferenceException here; the mode alone picks the
        ' resource key.
        Select Case authSetting.SimpleAuthenticateMode

            '認証モードに応じた表現を起動
            Case CAuthSetting.EAuthModeSimple.TR_NONE
                '"しない"
                Return CResource.GetResource("AuthModeSimple_None", "", "")
            Case CAuthSetting.EAuthModeSimple.TR_EACLO
                'アカウントトラック
                Return CResource.GetResource("AuthModeSimple_TrackAccount", "", "")
            Case CAuthSetting.EAuthModeSimple.TR_PNLALO
                'パスワードトラック
                Return CResource.GetResource("AuthModeSimple_TrackPasswordOnly", "", "")
            ' Only the two user-authentication modes depend on IsAuthTypeServer, choosing the
            ' Server or Device variant of the text.
            Case CAuthSetting.EAuthModeSimple.UATN_NONE
                'ユーザー認証
                If IsAuthTypeServer Then
                    Return CResource.GetResource("AuthModeSimple_UserAuth_Server", "", "")
                Else
                    Return CResource.GetResource("AuthModeSimple_UserAuth_Device", "", "")
                End If
            Case CAuthSetting.EAuthModeSimple.TRTN_NONE
                'ユーザー認証とトラック
                If IsAuthTypeServer Then
                    Return CResource.GetResource("AuthModeSimple_UserAuthAndTrack_Server", "", "")
                Else
                    Return CResource.GetResource("AuthModeSimple_UserAuthAndTrack_Device", "", "")
                End If
            ' NFC authentication has no display text, so the text box stays blank.
            Case CAuthSetting.EAuthModeSimple.TR_NFC
                'NFC認証
                Return ""
            ' Any unlisted mode value also yields an empty string instead of an error.
            Case Else
                Return ""
        End Select

    End Function

End Class

End Namespace
