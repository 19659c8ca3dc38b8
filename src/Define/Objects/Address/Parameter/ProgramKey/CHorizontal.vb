' Holds a horizontal setting as three CDefineItem values (an enable flag, a direction and a
' value), each created up front with the object. Copy assigns all three to a new instance without
' duplicating them. Equals compares them in the order enable, direction, value and returns False
' at the first pair that differs.
Option Explicit On 
Option Strict On

'======================================================================================
'クラス定義
'======================================================================================
Namespace Define.Objects.Address.Parameter.ProgramKey
''' <summary>
''' Horizontal
''' </summary>
Public Class CHorizontal

    Private myEnable As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem()
    Private myDirection As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem()
    Private myValue As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem()

    Public Property Enable() As Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return myEnable
        End Get
        Set(ByVal Value As Define.Objects.Defines.Parameter.CDefineItem)
            myEnable = Value
        End Set
    End Property

    Public Property Direction() As Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return myDirection
        End Get
        Set(ByVal Value As Define.Objects.Defines.Parameter.CDefineItem)
            myDirection = Value
        End Set
    End Property

    ''' <summary>
    ''' Inside this setter, the name Value is the incoming parameter, which hides the property of
    ''' the same name, so myValue = Value stores the argument rather than reading the property.
    ''' </summary>
    Public Property Value() As Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return myValue
        End Get
        Set(ByVal Value As Define.Objects.Defines.Parameter.CDefineItem)
            myValue = Value
        End Set
    End Property


    '------------------------------------------
    ' コピー処理
    '-----------------------------------------
    ''' <summary>
    ''' 全てのプロパティをコピーした新しいオブジェクトを返します。
    ''' </summary>
    ''' <returns>この構造体の新しいコピー</returns>
    Public Function Copy() As CHorizontal
        Dim objNew As CHorizontal = New CHorizontal()

        With objNew
            .Enable = Me.Enable
            .Direction = Me.Direction
            ' In the With block, .Value is the new object's property and Me.Value is this
            ' object's, so the shared name does not mix up source and target.
            .Value = Me.Value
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
    Public Function Equals(ByVal objInfo As CHorizontal) As Boolean
        ' objInfo must not be Nothing. If only Value differs, the first two checks pass and the
        ' third returns False.
        With objInfo
            If Me.Enable.Equals(.Enable) = False Then Return False
            If Me.Direction.Equals(.Direction) = False Then Return False
            If Me.Value.Equals(.Value) = False Then Return False
        End With

        ' True only after all three items matched.
        Return True
    End Function

End Class
End Namespace
