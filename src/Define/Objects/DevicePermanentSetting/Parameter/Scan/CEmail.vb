Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.Scan

    ''' <summary>
    ''' メール送信の既定の件名・本文の定義
    ''' </summary>
    Public Class CEmail

        ''' <summary>
        ''' SubjectNo and ContentNo are number items only. This class stores no subject or body text
        ''' and does not look either number up.
        ''' </summary>
        Public Property SubjectNo As New CDefineItem
        Public Property ContentNo As New CDefineItem

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CEmail
        '------------------------------------------------------------------------------
        Public Function Copy() As CEmail

            Dim objReturn As New CEmail
            ' Both items are replaced with copies taken from Me. The returned CEmail is always a
            ' new object, distinct from the source.
            With objReturn
                .SubjectNo = Me.SubjectNo.Copy()
                .ContentNo = Me.ContentNo.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
