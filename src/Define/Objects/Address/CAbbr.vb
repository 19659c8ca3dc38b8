Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address

    ''' <summary>
    ''' 短縮ダイヤル（アドレス帳の宛先）の定義
    ''' </summary>
    Public Class CAbbr

        ''' <summary>
        ''' Each auto-property starts with its own new instance, so a fresh CAbbr never exposes
        ''' Nothing and never shares an item with another CAbbr.
        ''' </summary>
        Public Property AbbrNo As New CDefineItem
        Public Property Name As New CDefineItem
        Public Property SearchKey As New CDefineItem
        Public Property WellUse As New CDefineItem
        Public Property SendConfiguration As New Parameter.ProgramKey.CSendConfiguration
        Public Property FaxConfiguration As New Parameter.ProgramKey.CFaxConfiguration

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CAbbr
        '------------------------------------------------------------------------------
        Public Function Copy() As CAbbr

            ' A new CAbbr already builds its own members, but each one is then replaced by a copy
            ' of this object's member.
            Dim objReturn As New CAbbr
            With objReturn
                ' Each member's own Copy is called, so the result shares no CDefineItem or
                ' configuration object with the source. Editing the copy leaves the original
                ' unchanged.
                .AbbrNo = Me.AbbrNo.Copy()
                .Name = Me.Name.Copy()
                .SearchKey = Me.SearchKey.Copy()
                .WellUse = Me.WellUse.Copy()
                .SendConfiguration = Me.SendConfiguration.Copy()
                .FaxConfiguration = Me.FaxConfiguration.Copy()
            End With
            ' Returns the independent clone; the source object is not modified.
            Return objReturn

        End Function

    End Class

End Namespace
