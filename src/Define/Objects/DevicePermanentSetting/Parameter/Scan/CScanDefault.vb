Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.Scan

    ''' <summary>
    ''' スキャン送信の既定値の定義
    ''' </summary>
    Public Class CScanDefault

        ''' <summary>
        ''' Starts as a new CSendDetailMode, so Copy can call Copy on it directly; setting it to
        ''' Nothing makes Copy throw.
        ''' </summary>
        Public Property SendDetailMode As New CSendDetailMode

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CScanDefault
        '------------------------------------------------------------------------------
        Public Function Copy() As CScanDefault

            Dim objReturn As New CScanDefault
            With objReturn
                ' CSendDetailMode.Copy builds a new CSendDetailMode and in turn calls CEmail.Copy,
                ' so copying walks the whole chain down to Email.
                .SendDetailMode = Me.SendDetailMode.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
