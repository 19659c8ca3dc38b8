Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.Scan

    ''' <summary>
    ''' USBへのスキャンの定義
    ''' </summary>
    Public Class CScanToUsb

        ''' <summary>
        ''' Starts as a new CDefineItem so Copy can call Copy without a null check; setting it to
        ''' Nothing makes Copy throw.
        ''' </summary>
        Public Property Enable As New CDefineItem

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CScanToUsb
        '------------------------------------------------------------------------------
        Public Function Copy() As CScanToUsb

            Dim objReturn As New CScanToUsb
            With objReturn
                ' Assigns the result of CDefineItem.Copy, so the returned object does not take
                ' this instance's reference.
                .Enable = Me.Enable.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
