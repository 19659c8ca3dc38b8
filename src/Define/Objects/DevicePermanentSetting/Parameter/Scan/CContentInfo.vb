Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.Scan

    ''' <summary>
    ''' 本文の定義
    ''' </summary>
    Public Class CContentInfo

        ''' <summary>
        ''' ContentNo, Entry and Content are three independent items. CEmail.ContentNo holds a
        ''' separate item, and no code here links the two numbers.
        ''' </summary>
        Public Property ContentNo As New CDefineItem
        Public Property Entry As New CDefineItem
        Public Property Content As New CDefineItem

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CContentInfo
        '------------------------------------------------------------------------------
        Public Function Copy() As CContentInfo

            Dim objReturn As New CContentInfo
            ' The three items are copied in declaration order into a new CContentInfo. A Nothing
            ' in any of them stops Copy with a NullReferenceException.
            With objReturn
                .ContentNo = Me.ContentNo.Copy()
                .Entry = Me.Entry.Copy()
                .Content = Me.Content.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
