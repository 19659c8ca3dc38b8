Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.Fax

    ''' <summary>
    ''' 回線モニター音の定義
    ''' </summary>
    Public Class CFaxCircuitMonitorSound

        ''' <summary>
        ''' Volume is stored apart from Enable, and the class sets no range for it. Any limits live
        ''' with whatever fills the CDefineItem.
        ''' </summary>
        Public Property Enable As New CDefineItem
        Public Property Volume As New CDefineItem

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CFaxCircuitMonitorSound
        '------------------------------------------------------------------------------
        Public Function Copy() As CFaxCircuitMonitorSound

            Dim objReturn As New CFaxCircuitMonitorSound
            ' Both members are copied whatever Enable holds. A Nothing in either one raises a
            ' NullReferenceException before objReturn is returned.
            With objReturn
                .Enable = Me.Enable.Copy()
                .Volume = Me.Volume.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
