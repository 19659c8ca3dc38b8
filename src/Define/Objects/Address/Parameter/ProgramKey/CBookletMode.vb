' Describes booklet mode with two parameter items: Booklet and BindDirection. The constructor
' creates both. Copy gives a new CBookletMode this instance's own two items. Equals checks Booklet
' before BindDirection and returns False at the first difference.
Imports ParameterDefinition = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
    ''----------------------------------------------------------------------------
    ''Class Name        :   BookletMode設定情報オブジェクトクラス
    ''----------------------------------------------------------------------------
    Public Class CBookletMode

        Private myBooklet As ParameterDefinition.CDefineItem
        Private myBindDirection As ParameterDefinition.CDefineItem

#Region "Coronaプロパティ"

        ''--------------------------------------------------------------------------
        '' 機能: Coronaプロパティ Booklet
        ''--------------------------------------------------------------------------
        Public Property Booklet() As ParameterDefinition.CDefineItem
            Get
                Return myBooklet
            End Get
            Set(ByVal value As ParameterDefinition.CDefineItem)
                ' The setter performs no check. Copy and Equals call into Booklet, so it must hold
                ' an item when they run.
                myBooklet = value
            End Set
        End Property

        ''--------------------------------------------------------------------------
        '' 機能: Coronaプロパティ BindDirection
        ''--------------------------------------------------------------------------
        Public Property BindDirection() As ParameterDefinition.CDefineItem
            Get
                Return myBindDirection
            End Get
            Set(ByVal value As ParameterDefinition.CDefineItem)
                myBindDirection = value
            End Set
        End Property

#End Region

#Region "初期化処理"

        ''--------------------------------------------------------------------------
        '' 機能: 初期化処理
        ''--------------------------------------------------------------------------
        Public Sub New()
            MyBase.New()

            ' Both items are created here so that a fresh CBookletMode can be copied and compared
            ' without a Nothing member.
            myBooklet = New ParameterDefinition.CDefineItem
            myBindDirection = New ParameterDefinition.CDefineItem

        End Sub

#End Region

#Region "コピーメソッド"
        ''--------------------------------------------------------------------------
        '' 機能: このインスタンス情報をディープコピーします。
        ''--------------------------------------------------------------------------
        Public Function Copy() As CBookletMode
            ' The constructor's two default items are replaced by the assignments that follow.
            Dim tmpObject As CBookletMode = New CBookletMode

            'インスタンスの各プロパティの値をコピーする
            With tmpObject
                ' Booklet and BindDirection are assigned by reference, without CDefineItem.Copy.
                ' The result therefore holds the same two items as this object.
                .Booklet = Me.Booklet
                .BindDirection = Me.BindDirection
            End With
            Return tmpObject
        End Function
#End Region

#Region "比較処理"
        ''--------------------------------------------------------------------------
        '' 機能: 自身と引数に渡された、指定のインスタンス情報が等しいか判断します。
        ''--------------------------------------------------------------------------
        Public Function Equals(ByVal objInfo As CBookletMode) As Boolean
            ' objInfo must not be Nothing, because its two items are read directly in the With
            ' block.
            With objInfo
                'Booklet
                If Not (Me.Booklet.Equals(.Booklet)) Then
                    Return False
                End If
                'BindDirection
                If Not (Me.BindDirection.Equals(.BindDirection)) Then
                    Return False
                End If
            End With
            ' Reached only when both item comparisons returned True.
            Return True
        End Function

#End Region

    End Class
End Namespace
