Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral

    ''' <summary>
    ''' IKE情報の定義
    ''' </summary>
    Public Class CIkeInfo

        ''' <summary>
        ''' Index and Entry are plain CDefineItem values like the algorithm fields. The class
        ''' attaches no meaning or range to any of them.
        ''' </summary>
        Public Property Index As New CDefineItem
        Public Property Entry As New CDefineItem
        Public Property EncryptionAlgorithm As New CDefineItem
        Public Property AuthenticationAlgorithm As New CDefineItem

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CIkeInfo
        '------------------------------------------------------------------------------
        Public Function Copy() As CIkeInfo

            ' The result starts as a new CIkeInfo whose initializer-created items are immediately
            ' overwritten by copies of the source's items. A Nothing member on the source makes
            ' its line throw a NullReferenceException, and no copy is returned.
            Dim objReturn As New CIkeInfo
            With objReturn
                .Index = Me.Index.Copy()
                .Entry = Me.Entry.Copy()
                .EncryptionAlgorithm = Me.EncryptionAlgorithm.Copy()
                .AuthenticationAlgorithm = Me.AuthenticationAlgorithm.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
