Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.Scan

    ''' <summary>
    ''' ファイル名の接頭辞の定義
    ''' </summary>
    Public Class CPrefixInfo

        ''' <summary>
        ''' Both items start as new CDefineItem instances, so Copy can call Copy on each without a
        ''' null check; setting either to Nothing makes Copy throw.
        ''' </summary>
        Public Property Index As New CDefineItem
        Public Property Prefix As New CDefineItem

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CPrefixInfo
        '------------------------------------------------------------------------------
        Public Function Copy() As CPrefixInfo

            Dim objReturn As New CPrefixInfo
            With objReturn
                ' The two assignments are independent, so their order does not matter; each goes
                ' through CDefineItem.Copy rather than copying the reference.
                .Index = Me.Index.Copy()
                .Prefix = Me.Prefix.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
