Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey

    ''' <summary>
    ''' スキャンと同時に印刷する設定の定義
    ''' </summary>
    Public Class CWithPrint


        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CWithPrint
        '------------------------------------------------------------------------------
        Public Function Copy() As CWithPrint

            ' The class holds no data, so the copy is simply a new instance.
            Return New CWithPrint

        End Function

    End Class

End Namespace
