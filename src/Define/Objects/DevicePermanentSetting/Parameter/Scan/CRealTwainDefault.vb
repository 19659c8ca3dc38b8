Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.Scan

    ''' <summary>
    ''' TWAINスキャンの既定値の定義
    ''' </summary>
    Public Class CRealTwainDefault

        ''' <summary>
        ''' Starts as a new CDefineItem so Copy can call Copy on it directly; setting it to Nothing
        ''' makes Copy throw.
        ''' </summary>
        Public Property PanelLockTimeOut As New CDefineItem

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CRealTwainDefault
        '------------------------------------------------------------------------------
        Public Function Copy() As CRealTwainDefault

            Dim objReturn As New CRealTwainDefault
            With objReturn
                ' The new object gets the result of CDefineItem.Copy, not this instance's
                ' reference.
                .PanelLockTimeOut = Me.PanelLockTimeOut.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
