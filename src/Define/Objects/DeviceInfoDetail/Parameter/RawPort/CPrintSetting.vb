Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.RawPort

    ''' <summary>
    ''' RAWポートの印刷設定の定義
    ''' </summary>
    Public Class CPrintSetting

        ''' <summary>
        ''' Six CDefineItem members make up the setting, each created New. Enable is held alongside
        ''' the other five, with no code here making them depend on it.
        ''' </summary>
        Public Property Enable As New CDefineItem
        Public Property PrintNumber As New CDefineItem
        Public Property Duplex As New CDefineItem
        Public Property Staple As New CDefineItem
        Public Property Punch As New CDefineItem
        Public Property Binding As New CDefineItem

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CPrintSetting
        '------------------------------------------------------------------------------
        Public Function Copy() As CPrintSetting

            ' The With block assigns all six members from their own Copy calls. A member added to
            ' the class without a line here would keep its New default in the copy.
            Dim objReturn As New CPrintSetting
            With objReturn
                .Enable = Me.Enable.Copy()
                .PrintNumber = Me.PrintNumber.Copy()
                .Duplex = Me.Duplex.Copy()
                .Staple = Me.Staple.Copy()
                .Punch = Me.Punch.Copy()
                ' Binding is the last assignment. The steps are independent, so their order does
                ' not change the result.
                .Binding = Me.Binding.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
