Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.RawPort

    ''' <summary>
    ''' RAWポートの定義
    ''' </summary>
    Public Class CPortInfo

        ''' <summary>
        ''' Three plain items plus a nested CPrintSetting make up one port entry. CPortInfoList
        ''' holds a single CPortInfo.
        ''' </summary>
        Public Property Index As New CDefineItem
        Public Property Enable As New CDefineItem
        Public Property PortNo As New CDefineItem
        Public Property PrintSetting As New CPrintSetting

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CPortInfo
        '------------------------------------------------------------------------------
        Public Function Copy() As CPortInfo

            ' The new object starts with default members from New. Each assignment below replaces
            ' one of them with a copy taken from Me.
            Dim objReturn As New CPortInfo
            With objReturn
                .Index = Me.Index.Copy()
                .Enable = Me.Enable.Copy()
                .PortNo = Me.PortNo.Copy()
                ' CPrintSetting.Copy in turn copies Enable, PrintNumber, Duplex, Staple, Punch and
                ' Binding.
                .PrintSetting = Me.PrintSetting.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
