Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.System

    ''' <summary>
    ''' タイムゾーンの定義
    ''' </summary>
    Public Class CTimeZone2

        ''' <summary>
        ''' GmtDirection, Hour and Minute are three separate items. Nothing in this class combines
        ''' them or checks their ranges.
        ''' </summary>
        Public Property GmtDirection As New CDefineItem
        Public Property Hour As New CDefineItem
        Public Property Minute As New CDefineItem

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CTimeZone2
        '------------------------------------------------------------------------------
        Public Function Copy() As CTimeZone2

            ' Each item is copied by its own Copy call into a new CTimeZone2. A member set to
            ' Nothing makes that call raise a NullReferenceException.
            Dim objReturn As New CTimeZone2
            With objReturn
                .GmtDirection = Me.GmtDirection.Copy()
                .Hour = Me.Hour.Copy()
                .Minute = Me.Minute.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
