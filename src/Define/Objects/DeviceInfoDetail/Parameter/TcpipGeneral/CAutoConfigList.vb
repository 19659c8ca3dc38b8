Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral

    ''' <summary>
    ''' 自動設定の一覧の定義
    ''' </summary>
    Public Class CAutoConfigList

        ''' <summary>
        ''' ArraySize sits beside a single AutoConfig object rather than a collection. Nothing in
        ''' this class reads ArraySize or ties it to how many AutoConfig entries exist.
        ''' </summary>
        Public Property ArraySize As New CDefineItem
        Public Property AutoConfig As New CAutoConfig

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CAutoConfigList
        '------------------------------------------------------------------------------
        Public Function Copy() As CAutoConfigList

            ' Copy fills a new instance by calling Copy on each member. Both members must
            ' therefore be non-Nothing, or Copy throws a NullReferenceException.
            Dim objReturn As New CAutoConfigList
            With objReturn
                .ArraySize = Me.ArraySize.Copy()
                .AutoConfig = Me.AutoConfig.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
