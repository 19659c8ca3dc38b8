' Holds one CDefineItem, ToInfo, for an Ifax mode entry of a program, created as a new item with
' the object. Copy hands the same ToInfo value to a new instance without copying the item itself.
' Equals is decided entirely by ToInfo.Equals.
Option Explicit On 
Option Strict On

'======================================================================================
'クラス定義
'======================================================================================
Namespace Define.Objects.Address.Parameter.ProgramKey
''' <summary>
''' Ifaxモード（プログラム）
''' </summary>
Public Class CIfaxMode

    Private myToInfo As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem()

    Public Property ToInfo() As Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return myToInfo
        End Get
        Set(ByVal Value As Define.Objects.Defines.Parameter.CDefineItem)
            myToInfo = Value
        End Set
    End Property

    '------------------------------------------
    ' コピー処理
    '-----------------------------------------
    ''' <summary>
    ''' 全てのプロパティをコピーした新しいオブジェクトを返します。
    ''' </summary>
    ''' <returns>この構造体の新しいコピー</returns>
    Public Function Copy() As CIfaxMode
        Dim objNew As CIfaxMode = New CIfaxMode()

        With objNew
            ' ToInfo is assigned as is; if CDefineItem is a class, the copy and this object share
            ' the item.
            .ToInfo = Me.ToInfo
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
    Public Function Equals(ByVal objInfo As CIfaxMode) As Boolean
        With objInfo
            ' objInfo and this side's ToInfo must both be non-Nothing for the comparison to run.
            If Me.ToInfo.Equals(.ToInfo) = False Then Return False
        End With

        Return True
    End Function

End Class
End Namespace
