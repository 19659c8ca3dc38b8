' Wraps one Enable item for the user/department name part of stamp information, created as a new
' CDefineItem along with the object. Copy passes that same item value to a new wrapper without a
' deeper copy. Equals compares the item through its own Equals.
Option Explicit On 
Option Strict On

'======================================================================================
'クラス定義
'======================================================================================
Namespace Define.Objects.Address.Parameter.ProgramKey
''' <summary>
''' （スタンプ情報）ユーザー／部門名
''' </summary>
Public Class CHeaderFooterUserTrackName

    Private myEnable As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem()

    Public Property Enable() As Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return myEnable
        End Get
        Set(ByVal Value As Define.Objects.Defines.Parameter.CDefineItem)
            myEnable = Value
        End Set
    End Property

    '------------------------------------------
    ' コピー処理
    '-----------------------------------------
    ''' <summary>
    ''' 全てのプロパティをコピーした新しいオブジェクトを返します。
    ''' </summary>
    ''' <returns>この構造体の新しいコピー</returns>
    Public Function Copy() As CHeaderFooterUserTrackName
        Dim objNew As CHeaderFooterUserTrackName = New CHeaderFooterUserTrackName()

        With objNew
            ' The item is assigned, not duplicated; if CDefineItem is a class, editing the item's
            ' contents through the copy also changes what this object sees.
            .Enable = Me.Enable
        End With

        Return objNew
    End Function

    '------------------------------------------
    ' 等価処理
    '-----------------------------------------
    ''' <summary>
    ''' 全てのプロパティが等しい場合、Trueを返します。
    ''' </summary>
    ''' <param name="objInfo">比較する値</param>
    Public Function Equals(ByVal objInfo As CHeaderFooterUserTrackName) As Boolean
        With objInfo
            ' objInfo must not be Nothing.
            If Me.Enable.Equals(.Enable) = False Then Return False
        End With

        Return True
    End Function

End Class
End Namespace
