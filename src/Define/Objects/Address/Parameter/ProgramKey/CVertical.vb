Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey

    ''' <summary>
    ''' 縦方向の位置調整の定義
    ''' </summary>
    Public Class CVertical

        ''' <summary>
        ''' Each of the three definitions is created per instance, so a new CVertical has
        ''' independent, unset items.
        ''' </summary>
        Public Property Enable As New CDefineItem
        Public Property Direction As New CDefineItem
        Public Property Value As New CDefineItem

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CVertical
        '------------------------------------------------------------------------------
        Public Function Copy() As CVertical

            ' Builds a new object, then replaces its three items with copies of this object's
            ' items.
            Dim objReturn As New CVertical
            With objReturn
                .Enable = Me.Enable.Copy()
                .Direction = Me.Direction.Copy()
                ' Copying Value through CDefineItem.Copy gives the clone its own pattern and enum
                ' lists as well.
                .Value = Me.Value.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
