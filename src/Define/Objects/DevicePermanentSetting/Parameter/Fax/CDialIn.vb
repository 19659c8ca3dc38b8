Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.Fax

    ''' <summary>
    ''' ダイヤルインの定義
    ''' </summary>
    Public Class CDialIn

        ''' <summary>
        ''' Enable and the three number items are independent properties. No check here requires the
        ''' numbers to be set or cleared depending on Enable.
        ''' </summary>
        Public Property Enable As New CDefineItem
        Public Property TelNo As New CDefineItem
        Public Property FaxNo As New CDefineItem
        Public Property PcFaxNo As New CDefineItem

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CDialIn
        '------------------------------------------------------------------------------
        Public Function Copy() As CDialIn

            Dim objReturn As New CDialIn
            ' All four items are copied in declaration order, and the order carries no dependency.
            ' A Nothing member on the source throws a NullReferenceException at its line.
            With objReturn
                .Enable = Me.Enable.Copy()
                .TelNo = Me.TelNo.Copy()
                .FaxNo = Me.FaxNo.Copy()
                .PcFaxNo = Me.PcFaxNo.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
