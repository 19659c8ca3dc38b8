Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.DateTime

    ''' <summary>
    ''' サマータイムの定義
    ''' </summary>
    Public Class CSummerTime

        ''' <summary>
        ''' Enable and Value are stored independently. No code here clears or ignores Value when
        ''' Enable changes.
        ''' </summary>
        Public Property Enable As New CDefineItem
        Public Property Value As New CDefineItem

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CSummerTime
        '------------------------------------------------------------------------------
        Public Function Copy() As CSummerTime

            Dim objReturn As New CSummerTime
            With objReturn
                ' Both items are copied unconditionally, so the duplicate keeps Value regardless
                ' of what Enable holds.
                .Enable = Me.Enable.Copy()
                .Value = Me.Value.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
