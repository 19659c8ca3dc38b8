Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.NetworkFax

    ''' <summary>
    ''' ネットワークファクスのレポートの定義
    ''' </summary>
    Public Class CReport

        ''' <summary>
        ''' This class has only one item. It is a different class from the CReport in the Fax
        ''' namespace, kept apart by its namespace.
        ''' </summary>
        Public Property NetworkFaxError As New CDefineItem

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CReport
        '------------------------------------------------------------------------------
        Public Function Copy() As CReport

            Dim objReturn As New CReport
            With objReturn
                ' This lone assignment replaces the default item from New. A Nothing
                ' NetworkFaxError on the source throws here.
                .NetworkFaxError = Me.NetworkFaxError.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
