Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.Fax

    ''' <summary>
    ''' ボックス受信エラー時の定義
    ''' </summary>
    Public Class CBoxError

        ''' <summary>
        ''' These are two separate CDefineItem settings. The class only stores them and applies no
        ''' rule based on either.
        ''' </summary>
        Public Property Over4Digit As New CDefineItem
        Public Property UnregisteredBox As New CDefineItem

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CBoxError
        '------------------------------------------------------------------------------
        Public Function Copy() As CBoxError

            Dim objReturn As New CBoxError
            ' Each assignment overwrites the item that New CBoxError created through the property
            ' initializers, so those initial objects are discarded.
            With objReturn
                .Over4Digit = Me.Over4Digit.Copy()
                .UnregisteredBox = Me.UnregisteredBox.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
