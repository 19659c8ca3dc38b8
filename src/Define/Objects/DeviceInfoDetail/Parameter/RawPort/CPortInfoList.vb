Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.RawPort

    ''' <summary>
    ''' RAWポートの一覧の定義
    ''' </summary>
    Public Class CPortInfoList

        ''' <summary>
        ''' ArraySize is kept beside one CPortInfo rather than a collection, and nothing here
        ''' relates the two.
        ''' </summary>
        Public Property ArraySize As New CDefineItem
        Public Property PortInfo As New CPortInfo

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CPortInfoList
        '------------------------------------------------------------------------------
        Public Function Copy() As CPortInfoList

            ' Both members are copied through their own Copy methods, and this carries down to the
            ' nested PrintSetting.
            Dim objReturn As New CPortInfoList
            With objReturn
                .ArraySize = Me.ArraySize.Copy()
                .PortInfo = Me.PortInfo.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
