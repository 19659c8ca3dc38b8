Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey

    ''' <summary>
    ''' 透かしの定義
    ''' </summary>
    Public Class CWatermark


        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CWatermark
        '------------------------------------------------------------------------------
        Public Function Copy() As CWatermark

            ' With no members to carry over, returning a new instance is a full copy.
            Return New CWatermark

        End Function

    End Class

End Namespace
