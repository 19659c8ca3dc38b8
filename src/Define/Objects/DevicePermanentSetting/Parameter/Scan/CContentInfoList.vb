Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.Scan

    ''' <summary>
    ''' 本文の一覧の定義
    ''' </summary>
    Public Class CContentInfoList

        ''' <summary>
        ''' This class holds one CContentInfo element object and an ArraySize item, rather than a
        ''' collection of entries.
        ''' </summary>
        Public Property ArraySize As New CDefineItem
        Public Property ContentInfo As New CContentInfo

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CContentInfoList
        '------------------------------------------------------------------------------
        Public Function Copy() As CContentInfoList

            Dim objReturn As New CContentInfoList
            With objReturn
                ' ArraySize is copied as an item on its own. The nested ContentInfo goes through
                ' CContentInfo.Copy, which gives the result its own CContentInfo instance.
                .ArraySize = Me.ArraySize.Copy()
                .ContentInfo = Me.ContentInfo.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
