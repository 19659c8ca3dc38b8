Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.Fax

    ''' <summary>
    ''' 再送信の定義
    ''' </summary>
    Public Class CResend

        ''' <summary>
        ''' KeepTime is stored next to Enable, with no link between them in this class.
        ''' </summary>
        Public Property Enable As New CDefineItem
        Public Property KeepTime As New CDefineItem

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CResend
        '------------------------------------------------------------------------------
        Public Function Copy() As CResend

            Dim objReturn As New CResend
            With objReturn
                ' The returned object is always a new CResend, never Me. Reassigning its
                ' properties therefore does not touch the source object's properties.
                .Enable = Me.Enable.Copy()
                .KeepTime = Me.KeepTime.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
