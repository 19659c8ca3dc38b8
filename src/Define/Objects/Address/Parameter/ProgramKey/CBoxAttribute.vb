' Holds a box attribute setting as three parameter items: Category, Type and Attribute. The
' constructor creates the items. Copy assigns this instance's items to a new CBoxAttribute. Equals
' checks Category, Type and Attribute in that order and stops at the first mismatch.
Imports ParameterDefinition = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
    ''----------------------------------------------------------------------------
    ''Class Name        :   BoxAttribute設定情報オブジェクトクラス
    ''----------------------------------------------------------------------------
    Public Class CBoxAttribute

        Private myCategory As ParameterDefinition.CDefineItem
        Private myType As ParameterDefinition.CDefineItem
        Private myAttribute As ParameterDefinition.CDefineItem

#Region "Coronaプロパティ"

        ''--------------------------------------------------------------------------
        '' 機能: Coronaプロパティ Category
        ''--------------------------------------------------------------------------
        Public Property Category() As ParameterDefinition.CDefineItem
            Get
                Return myCategory
            End Get
            Set(ByVal value As ParameterDefinition.CDefineItem)
                myCategory = value
            End Set
        End Property

        ''--------------------------------------------------------------------------
        '' 機能: Coronaプロパティ Type
        ''--------------------------------------------------------------------------
        Public Property [Type]() As ParameterDefinition.CDefineItem
            Get
                ' Type is a VB keyword, so the property declaration escapes it in brackets. Member
                ' access after a dot, as in Copy and Equals, needs no brackets.
                Return myType
            End Get
            Set(ByVal value As ParameterDefinition.CDefineItem)
                ' The setter stores the item without a check. A Nothing here breaks Copy's
                ' assignment source and Equals' call to Type.Equals.
                myType = value
            End Set
        End Property

        ''--------------------------------------------------------------------------
        '' 機能: Coronaプロパティ Attribute
        ''--------------------------------------------------------------------------
        Public Property Attribute() As ParameterDefinition.CDefineItem
            Get
                Return myAttribute
            End Get
            Set(ByVal value As ParameterDefinition.CDefineItem)
                myAttribute = value
            End Set
        End Property

#End Region

#Region "初期化処理"

        ''--------------------------------------------------------------------------
        '' 機能: 初期化処理
        ''--------------------------------------------------------------------------
        Public Sub New()
            MyBase.New()

            ' All three items are created so a new CBoxAttribute is immediately usable by Copy and
            ' Equals.
            myCategory = New ParameterDefinition.CDefineItem
            myType = New ParameterDefinition.CDefineItem
            myAttribute = New ParameterDefinition.CDefineItem
        End Sub

#End Region

#Region "コピーメソッド"
        ''--------------------------------------------------------------------------
        '' 機能: このインスタンス情報をディープコピーします。
        ''--------------------------------------------------------------------------
        Public Function Copy() As CBoxAttribute
            ' The three default items from this constructor are replaced below.
            Dim tmpObject As CBoxAttribute = New CBoxAttribute

            'インスタンスの各プロパティの値をコピーする
            With tmpObject
                ' Category, Type and Attribute are assigned as the same item objects, without
                ' CDefineItem.Copy. The copy and this object therefore share all three items.
                .Category = Me.Category
                .Type = Me.Type
                .Attribute = Me.Attribute
            End With
            Return tmpObject
        End Function
#End Region

#Region "比較処理"
        ''--------------------------------------------------------------------------
        '' 機能: 自身と引数に渡された、指定のインスタンス情報が等しいか判断します。
        ''--------------------------------------------------------------------------
        Public Function Equals(ByVal objInfo As CBoxAttribute) As Boolean
            ' objInfo must not be Nothing, because its three items are read directly.
            With objInfo
                'Category
                If Not (Me.Category.Equals(.Category)) Then
                    Return False
                End If
                'Type
                If Not (Me.Type.Equals(.Type)) Then
                    Return False
                End If
                'Attribute
                If Not (Me.Attribute.Equals(.Attribute)) Then
                    Return False
                End If
            End With
            ' Reached only when all three item comparisons returned True.
            Return True
        End Function

#End Region

    End Class
End Namespace
