Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.FtpClient

    ''' <summary>
    ''' FTPプロキシの定義
    ''' </summary>
    Public Class CProxy

        ''' <summary>
        ''' Both members are CDefineItem. CFtpClient holds one CProxy and reaches these items
        ''' through it.
        ''' </summary>
        Public Property ServerAddress As New CDefineItem
        Public Property PortNo As New CDefineItem

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CProxy
        '------------------------------------------------------------------------------
        Public Function Copy() As CProxy

            ' The result takes each item from its own Copy call instead of reusing this proxy's
            ' item references.
            Dim objReturn As New CProxy
            With objReturn
                .ServerAddress = Me.ServerAddress.Copy()
                .PortNo = Me.PortNo.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
