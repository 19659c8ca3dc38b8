Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth

    ''' <summary>
    ''' 認証設定の定義
    ''' </summary>
    Public Class CAuthSetting

        ''' <summary>
        ''' Three mode objects, each created per instance so a new CAuthSetting shares none of them.
        ''' </summary>
        Public Property AuthMode As New Parameter.AuthSetting.CAuthMode
        Public Property CommonMode As New Parameter.AuthSetting.CCommonMode
        Public Property TrackMode As New Parameter.AuthSetting.CTrackMode

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CAuthSetting
        '------------------------------------------------------------------------------
        Public Function Copy() As CAuthSetting

            ' Builds a new object, then replaces each mode with a copy of the matching mode from
            ' this object.
            Dim objReturn As New CAuthSetting
            With objReturn
                .AuthMode = Me.AuthMode.Copy()
                .CommonMode = Me.CommonMode.Copy()
                ' All three modes go through their own Copy, so the clone shares none of them with
                ' the source.
                .TrackMode = Me.TrackMode.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
