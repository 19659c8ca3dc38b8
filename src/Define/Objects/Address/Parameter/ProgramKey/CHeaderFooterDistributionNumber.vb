' Carries a single Enable setting for the distribution number part of stamp information,
' initialised to a new CDefineItem. Copy gives a new instance the same Enable value without
' duplicating the item, so if CDefineItem is a class both instances refer to one item object.
' Equals forwards to that item's Equals.
Option Explicit On 
Option Strict On

'======================================================================================
'クラス定義
'======================================================================================
Namespace Define.Objects.Address.Parameter.ProgramKey
''' <summary>
''' （スタンプ情報）配布番号
''' </summary>
Public Class CHeaderFooterDistributionNumber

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
    Public Function Copy() As CHeaderFooterDistributionNumber
        Dim objNew As CHeaderFooterDistributionNumber = New CHeaderFooterDistributionNumber()

        With objNew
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
    Public Function Equals(ByVal objInfo As CHeaderFooterDistributionNumber) As Boolean
        With objInfo
            ' Reading .Enable from a Nothing objInfo throws, so callers must pass an object; True
            ' comes back only when the item comparison succeeds.
            If Me.Enable.Equals(.Enable) = False Then Return False
        End With

        Return True
    End Function

End Class
End Namespace
