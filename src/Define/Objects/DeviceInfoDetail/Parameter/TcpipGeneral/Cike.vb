Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral

    ''' <summary>
    ''' IKEの定義
    ''' </summary>
    Public Class Cike

        ''' <summary>
        ''' This class has two scalar items plus an IkeInfoList, which itself wraps a single
        ''' CIkeInfo.
        ''' </summary>
        Public Property DiffieHellmanGroup As New CDefineItem
        Public Property EffectiveTime As New CDefineItem
        Public Property IkeInfoList As New CIkeInfoList

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：Cike
        '------------------------------------------------------------------------------
        Public Function Copy() As Cike

            Dim objReturn As New Cike
            With objReturn
                ' Copying here goes three levels deep: Cike.Copy calls CIkeInfoList.Copy, which
                ' calls CIkeInfo.Copy, and each one returns a newly created object filled from its
                ' source.
                .DiffieHellmanGroup = Me.DiffieHellmanGroup.Copy()
                .EffectiveTime = Me.EffectiveTime.Copy()
                .IkeInfoList = Me.IkeInfoList.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
