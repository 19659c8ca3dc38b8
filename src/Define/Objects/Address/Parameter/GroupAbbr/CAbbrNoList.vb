Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.GroupAbbr

    ''' <summary>
    ''' グループに登録する短縮番号の一覧の定義
    ''' </summary>
    Public Class CAbbrNoList

        ''' <summary>
        ''' ArraySize and AbbrNo are separate definitions. Nothing here links the size definition to
        ''' the number definition.
        ''' </summary>
        Public Property ArraySize As New CDefineItem
        Public Property AbbrNo As New CDefineItem

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CAbbrNoList
        '------------------------------------------------------------------------------
        Public Function Copy() As CAbbrNoList

            ' The clone receives copies of both definitions, so it shares no CDefineItem with the
            ' source.
            Dim objReturn As New CAbbrNoList
            With objReturn
                .ArraySize = Me.ArraySize.Copy()
                .AbbrNo = Me.AbbrNo.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
