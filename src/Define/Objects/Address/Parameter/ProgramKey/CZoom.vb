Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey

    ''' <summary>
    ''' 倍率の定義
    ''' </summary>
    Public Class CZoom

        ''' <summary>
        ''' XYZoom is a nested object and not a single item, so copying has to go one level deeper.
        ''' </summary>
        Public Property AutoInfo As New CDefineItem
        Public Property XYZoom As New CXYZoom

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CZoom
        '------------------------------------------------------------------------------
        Public Function Copy() As CZoom

            Dim objReturn As New CZoom
            With objReturn
                .AutoInfo = Me.AutoInfo.Copy()
                ' CXYZoom.Copy in turn copies X and Y, so the whole tree is duplicated and nothing
                ' is shared between the source and the clone.
                .XYZoom = Me.XYZoom.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
