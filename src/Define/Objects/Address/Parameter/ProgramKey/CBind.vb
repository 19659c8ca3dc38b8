' Keeps a binding setting as three parameter items: AutoInfo, Direction and Value. Each item is
' created in the constructor. Copy gives a new CBind this instance's own items. Equals compares
' them in declaration order and stops at the first difference.
Imports ParameterDefinition = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
    ''----------------------------------------------------------------------------
    ''Class Name        :   Bind設定情報オブジェクトクラス
    ''----------------------------------------------------------------------------
    Public Class CBind

        Private myAutoInfo As ParameterDefinition.CDefineItem
        Private myDirection As ParameterDefinition.CDefineItem
        Private myValue As ParameterDefinition.CDefineItem

#Region "Coronaプロパティ"

        ''--------------------------------------------------------------------------
        '' 機能: Coronaプロパティ AutoInfo
        ''--------------------------------------------------------------------------
        Public Property AutoInfo() As ParameterDefinition.CDefineItem
            Get
                Return myAutoInfo
            End Get
            Set(ByVal value As ParameterDefinition.CDefineItem)
                ' The setter has no check. Copy and Equals rely on AutoInfo being a non-Nothing
                ' item.
                myAutoInfo = value
            End Set
        End Property

        ''--------------------------------------------------------------------------
        '' 機能: Coronaプロパティ Direction
        ''--------------------------------------------------------------------------
        Public Property Direction() As ParameterDefinition.CDefineItem
            Get
                Return myDirection
            End Get
            Set(ByVal value As ParameterDefinition.CDefineItem)
                myDirection = value
            End Set
        End Property

        ''--------------------------------------------------------------------------
        '' 機能: Coronaプロパティ Value
        ''--------------------------------------------------------------------------
        Public Property Value() As ParameterDefinition.CDefineItem
            Get
                Return myValue
            End Get
            Set(ByVal value As ParameterDefinition.CDefineItem)
                ' Inside this setter, value names the incoming parameter, not the Value property.
                ' VB identifiers ignore case, and the parameter takes precedence within the
                ' setter, so this line stores the argument and does not call the property
                ' recursively.
                myValue = value
            End Set
        End Property

#End Region

#Region "初期化処理"

        ''--------------------------------------------------------------------------
        '' 機能: 初期化処理
        ''--------------------------------------------------------------------------
        Public Sub New()
            MyBase.New()

            ' The three items are created here so Copy and Equals, which call into each one, work
            ' on a freshly built instance.
            myAutoInfo = New ParameterDefinition.CDefineItem
            myDirection = New ParameterDefinition.CDefineItem
            myValue = New ParameterDefinition.CDefineItem

        End Sub

#End Region

#Region "コピーメソッド"
        ''--------------------------------------------------------------------------
        '' 機能: このインスタンス情報をディープコピーします。
        ''--------------------------------------------------------------------------
        Public Function Copy() As CBind
            ' The three default items from this constructor are immediately replaced below.
            Dim tmpObject As CBind = New CBind

            'インスタンスの各プロパティの値をコピーする
            With tmpObject
                ' AutoInfo, Direction and Value are assigned by reference rather than through
                ' CDefineItem.Copy. The resulting CBind therefore holds the same three items as
                ' this one.
                .AutoInfo = Me.AutoInfo
                .Direction = Me.Direction
                .Value = Me.Value
            End With
            Return tmpObject
        End Function
#End Region

#Region "比較処理"
        ''--------------------------------------------------------------------------
        '' 機能: 自身と引数に渡された、指定のインスタンス情報が等しいか判断します。
        ''--------------------------------------------------------------------------
        Public Function Equals(ByVal objInfo As CBind) As Boolean
            ' objInfo must not be Nothing, because its three items are read directly in the With
            ' block.
            With objInfo
                'AutoInfo
                If Not (Me.AutoInfo.Equals(.AutoInfo)) Then
                    Return False
                End If
                'Direction
                If Not (Me.Direction.Equals(.Direction)) Then
                    Return False
                End If
                'Value
                If Not (Me.Value.Equals(.Value)) Then
                    Return False
                End If
            End With
            ' Reached only when all three item comparisons returned True.
            Return True
        End Function

#End Region

    End Class
End Namespace
