Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.Scan

    ''' <summary>
    ''' ファイル名の接尾辞の定義
    ''' </summary>
    Public Class CSuffixInfo

        ''' <summary>
        ''' Both items start as new CDefineItem instances, so Copy can call Copy on each; setting
        ''' either to Nothing makes Copy throw.
        ''' </summary>
        Public Property Index As New CDefineItem
        Public Property Suffix As New CDefineItem

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CSuffixInfo
        '------------------------------------------------------------------------------
        Public Function Copy() As CSuffixInfo

            Dim objReturn As New CSuffixInfo
            With objReturn
                ' The two assignments are independent and each goes through CDefineItem.Copy
                ' instead of reusing this instance's reference.
                .Index = Me.Index.Copy()
                .Suffix = Me.Suffix.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
