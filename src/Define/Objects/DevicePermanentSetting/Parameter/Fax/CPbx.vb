Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.Fax

    ''' <summary>
    ''' PBXの定義
    ''' </summary>
    Public Class CPbx

        ''' <summary>
        ''' Enable and OutlineAccessCode are independent items. The access code is kept and copied
        ''' regardless of Enable.
        ''' </summary>
        Public Property Enable As New CDefineItem
        Public Property OutlineAccessCode As New CDefineItem

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CPbx
        '------------------------------------------------------------------------------
        Public Function Copy() As CPbx

            ' A fresh CPbx is made first so that its initializer-created items can be replaced one
            ' by one with copies read from Me.
            Dim objReturn As New CPbx
            With objReturn
                .Enable = Me.Enable.Copy()
                .OutlineAccessCode = Me.OutlineAccessCode.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
