Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral

    ''' <summary>
    ''' IPsecの通信相手の定義
    ''' </summary>
    Public Class CCorrespondencePartAddress

        ''' <summary>
        ''' This is the only member. Its New initializer means a freshly built instance already
        ''' holds an empty CPfsInfoList instead of Nothing.
        ''' </summary>
        Public Property PfsInfoList As New CPfsInfoList

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CCorrespondencePartAddress
        '------------------------------------------------------------------------------
        Public Function Copy() As CCorrespondencePartAddress

            Dim objReturn As New CCorrespondencePartAddress
            With objReturn
                ' This replaces the default list made by New with the source's copy. If
                ' PfsInfoList was set to Nothing on the source, this call throws a
                ' NullReferenceException.
                .PfsInfoList = Me.PfsInfoList.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
