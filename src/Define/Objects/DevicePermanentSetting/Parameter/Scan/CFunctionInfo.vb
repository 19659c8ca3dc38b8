Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.Scan

    ''' <summary>
    ''' スキャン機能の定義
    ''' </summary>
    Public Class CFunctionInfo

        ''' <summary>
        ''' Starts as a new CRealTwainDefault, so a fresh object never holds Nothing here; if it is
        ''' set to Nothing, Copy throws a NullReferenceException when it calls Copy on it.
        ''' </summary>
        Public Property RealTwainDefault As New CRealTwainDefault

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CFunctionInfo
        '------------------------------------------------------------------------------
        Public Function Copy() As CFunctionInfo

            Dim objReturn As New CFunctionInfo
            With objReturn
                ' CRealTwainDefault.Copy builds a new CRealTwainDefault, so the returned object
                ' does not share this child with the original.
                .RealTwainDefault = Me.RealTwainDefault.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
