Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail

    ''' <summary>
    ''' Bonjourの定義
    ''' </summary>
    Public Class CBonjour

        ''' <summary>
        ''' Two independent definitions, each created per instance so a new CBonjour never shares an
        ''' item with another.
        ''' </summary>
        Public Property Enable As New CDefineItem
        Public Property BonjourName As New CDefineItem

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CBonjour
        '------------------------------------------------------------------------------
        Public Function Copy() As CBonjour

            ' The clone receives copies of both items, so changes to its definitions or lists do
            ' not reach this object.
            Dim objReturn As New CBonjour
            With objReturn
                .Enable = Me.Enable.Copy()
                .BonjourName = Me.BonjourName.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
