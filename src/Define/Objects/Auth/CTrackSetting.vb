' Holds one group's settings for group management: ID, name, information and password items, plus
' print, send and box-number limit objects. Copy and Equals each visit the same ten properties in
' declaration order, so they stay consistent only while both are updated together when a property
' is added. Limit objects are duplicated through their own Copy, and the four CDefineItem
' properties are assigned as they stand.
Namespace Define.Objects.Auth
    ''' <summary>
    ''' グループ管理のためのグループ情報のパラメータ
    ''' </summary>
    Public Class CTrackSetting

#Region " Property "
        'グループID
        Public Property TrackID As New Objects.Defines.Parameter.CDefineItem
        'グループ名
        Public Property TrackName As New Objects.Defines.Parameter.CDefineItem
        'グループ情報
        Public Property TrackInfo As New Objects.Defines.Parameter.CDefineItem
        'グループパスワード
        Public Property TrackPassword As New Objects.Defines.Parameter.CDefineItem
        '総印刷
        Public Property TotalPrint As New Parameter.AuthUserSetting.CTotalPrint
        '白黒印刷
        Public Property BwPrint As New Parameter.AuthUserSetting.CBwPrint
        'カラー印刷
        Public Property ColorPrint As New Parameter.AuthUserSetting.CColorPrint
        '白黒送信
        Public Property BwSend As New Parameter.AuthUserSetting.CTrackBwSend
        'カラー送信
        Public Property ColorSend As New Parameter.AuthUserSetting.CTrackColorSend
        'ボックス番号制限
        Public Property BoxNumberLimit As New Parameter.AuthUserSetting.CTrackBoxLimit

#End Region

#Region " Method "

        ''' <summary>
        '''コピー
        ''' </summary>
        Public Function Copy() As CTrackSetting
            ' The new instance's default members are all replaced below. A property missed here
            ' would keep its fresh default, not this object's value.
            Dim ret As New CTrackSetting
            With ret
                .TrackID = Me.TrackID
                .TrackName = Me.TrackName
                .TrackInfo = Me.TrackInfo
                .TrackPassword = Me.TrackPassword
                .TotalPrint = Me.TotalPrint.Copy
                .BwPrint = Me.BwPrint.Copy
                .ColorPrint = Me.ColorPrint.Copy
                .BwSend = Me.BwSend.Copy
                .ColorSend = Me.ColorSend.Copy
                .BoxNumberLimit = Me.BoxNumberLimit.Copy
            End With
            Return ret
        End Function

        ''' <summary>
        ''' 比較
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CTrackSetting) As Boolean
            ' Stops at the first property that differs. For example, two groups with different
            ' TrackID values return False before their names or limits are read. objInfo must not
            ' be Nothing, because its members are read directly.
            With objInfo
                If Not Me.TrackID.Equals(.TrackID) Then Return False
                If Not Me.TrackName.Equals(.TrackName) Then Return False
                If Not Me.TrackInfo.Equals(.TrackInfo) Then Return False
                If Not Me.TrackPassword.Equals(.TrackPassword) Then Return False
                If Not Me.TotalPrint.Equals(.TotalPrint) Then Return False
                If Not Me.BwPrint.Equals(.BwPrint) Then Return False
                If Not Me.ColorPrint.Equals(.ColorPrint) Then Return False
                If Not Me.BwSend.Equals(.BwSend) Then Return False
                If Not Me.ColorSend.Equals(.ColorSend) Then Return False
                If Not Me.BoxNumberLimit.Equals(.BoxNumberLimit) Then Return False
            End With
            Return True
        End Function

#End Region

    End Class
End Namespace
