Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey

    ''' <summary>
    ''' 縦横の倍率の定義
    ''' </summary>
    Public Class CXYZoom

        ''' <summary>
        ''' X and Y are independent definitions. Nothing here ties one axis's range to the other.
        ''' </summary>
        Public Property X As New CDefineItem
        Public Property Y As New CDefineItem

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CXYZoom
        '------------------------------------------------------------------------------
        Public Function Copy() As CXYZoom

            ' The clone gets copies of both axes, so editing its X or Y leaves this object's items
            ' unchanged.
            Dim objReturn As New CXYZoom
            With objReturn
                .X = Me.X.Copy()
                .Y = Me.Y.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
