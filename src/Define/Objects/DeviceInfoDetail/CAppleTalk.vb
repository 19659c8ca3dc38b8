Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail

    ''' <summary>
    ''' AppleTalkの定義
    ''' </summary>
    Public Class CAppleTalk

        ''' <summary>
        ''' Zone is a nested object and not a CDefineItem, so it has its own Copy. Every member is
        ''' created per instance.
        ''' </summary>
        Public Property Enable As New CDefineItem
        Public Property PrinterName As New CDefineItem
        Public Property Zone As New Parameter.AppleTalk.CZone

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CAppleTalk
        '------------------------------------------------------------------------------
        Public Function Copy() As CAppleTalk

            ' Builds a new object, then replaces each member with a copy of the matching member
            ' from this object.
            Dim objReturn As New CAppleTalk
            With objReturn
                .Enable = Me.Enable.Copy()
                .PrinterName = Me.PrinterName.Copy()
                ' Copying Zone through its own Copy means the clone does not share the zone object
                ' with the source.
                .Zone = Me.Zone.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
