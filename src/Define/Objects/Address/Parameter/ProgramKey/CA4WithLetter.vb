Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey

    ''' <summary>
    ''' A4とレターの混載の定義
    ''' </summary>
    Public Class CA4WithLetter


        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CA4WithLetter
        '------------------------------------------------------------------------------
        Public Function Copy() As CA4WithLetter

            ' The class has no state, so a new empty instance is already an exact copy of this
            ' one.
            Return New CA4WithLetter

        End Function

    End Class

End Namespace
