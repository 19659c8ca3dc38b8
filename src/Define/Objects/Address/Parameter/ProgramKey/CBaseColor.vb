' Describes a base colour setting as two parameter items: an Enable flag item and a Color item.
' The constructor creates both items. Copy passes this instance's two items to a new CBaseColor.
' Equals compares Enable first and then Color, returning False at the first mismatch.
Imports ParameterDefinition = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
    ''----------------------------------------------------------------------------
    ''Class Name        :   BaseColor設定情報オブジェクトクラス
    ''----------------------------------------------------------------------------
    Public Class CBaseColor

        Private myEnable As ParameterDefinition.CDefineItem
        Private myColor As ParameterDefinition.CDefineItem

#Region "Coronaプロパティ"

        ''--------------------------------------------------------------------------
        '' 機能: Coronaプロパティ Enable
        ''--------------------------------------------------------------------------
        Public Property Enable() As ParameterDefinition.CDefineItem
            Get
                Return myEnable
            End Get
            Set(ByVal value As ParameterDefinition.CDefineItem)
                ' The setter stores the item unchecked. Copy and Equals both use Enable, so it
                ' must not be Nothing by the time either runs.
                myEnable = value
            End Set
        End Property

        ''--------------------------------------------------------------------------
        '' 機能: Coronaプロパティ Color
        ''--------------------------------------------------------------------------
        Public Property Color() As ParameterDefinition.CDefineItem
            Get
                Return myColor
            End Get
            Set(ByVal value As ParameterDefinition.CDefineItem)
                myColor = value
            End Set
        End Property

#End Region

#Region "初期化処理"

        ''--------------------------------------------------------------------------
        '' 機能: 初期化処理
        ''--------------------------------------------------------------------------
        Public Sub New()
            MyBase.New()

            ' Both items are created here so a new CBaseColor can be copied and compared straight
            ' away.
            myEnable = New ParameterDefinition.CDefineItem
            myColor = New ParameterDefinition.CDefineItem

        End Sub

#End Region

#Region "コピーメソッド"
        ''--------------------------------------------------------------------------
        '' 機能: このインスタンス情報をディープコピーします。
        ''--------------------------------------------------------------------------
        Public Function Copy() As CBaseColor
            ' The constructor's two new items are discarded when the assignments below replace
            ' them.
            Dim tmpObject As CBaseColor = New CBaseColor

            'インスタンスの各プロパティの値をコピーする
            With tmpObject
                ' Enable and Color are handed over as the same item objects, not as
                ' CDefineItem.Copy results. Edits to an item's contents through either CBaseColor
                ' therefore show in both.
                .Enable = Me.Enable
                .Color = Me.Color
            End With
            Return tmpObject
        End Function
#End Region

#Region "比較処理"
        ''--------------------------------------------------------------------------
        '' 機能: 自身と引数に渡された、指定のインスタンス情報が等しいか判断します。
        ''--------------------------------------------------------------------------
        Public Function Equals(ByVal objInfo As CBaseColor) As Boolean
            ' objInfo must not be Nothing, because its Enable and Color are read directly.
            With objInfo
                'Enable
                If Not (Me.Enable.Equals(.Enable)) Then
                    Return False
                End If
                'Color
                If Not (Me.Color.Equals(.Color)) Then
                    Return False
                End If
            End With
            ' Reached only when both item comparisons returned True.
            Return True
        End Function

#End Region

    End Class
End Namespace
