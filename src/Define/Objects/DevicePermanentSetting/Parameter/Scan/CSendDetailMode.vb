Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.Scan

    ''' <summary>
    ''' 送信詳細の既定値の定義
    ''' </summary>
    Public Class CSendDetailMode

        ''' <summary>
        ''' Starts as a new CEmail, so Copy can call Copy on it directly; setting it to Nothing
        ''' makes Copy throw.
        ''' </summary>
        Public Property Email As New CEmail

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CSendDetailMode
        '------------------------------------------------------------------------------
        Public Function Copy() As CSendDetailMode

            Dim objReturn As New CSendDetailMode
            With objReturn
                ' How deep this copy goes below Email is decided by CEmail.Copy; this method only
                ' replaces the reference with that result.
                .Email = Me.Email.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
