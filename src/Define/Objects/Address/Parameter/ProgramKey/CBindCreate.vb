' Holds a bind-creation setting that mixes three parameter items (Enable, Width, ReduceShift) with
' one nested CDirection object. The constructor creates all four members. Copy treats them
' differently: the nested direction is copied through CDirection.Copy, while the three items are
' assigned as they are. Equals checks Enable, Direction, Width and ReduceShift in that order,
' delegating Direction to CDirection.Equals.
Imports ParameterDefinition = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
    ''----------------------------------------------------------------------------
    ''Class Name        :   BindCreate設定情報オブジェクトクラス
    ''----------------------------------------------------------------------------
    Public Class CBindCreate

        Private myEnable As ParameterDefinition.CDefineItem
        ''' <summary>
        ''' Direction is a nested setting object, not a CDefineItem, so it brings its own Copy and
        ''' Equals, which this class calls.
        ''' </summary>
        Private myDirection As CDirection
        Private myWidth As ParameterDefinition.CDefineItem
        Private myReduceShift As ParameterDefinition.CDefineItem

#Region "Coronaプロパティ"

        ''--------------------------------------------------------------------------
        '' 機能: Coronaプロパティ Enable
        ''--------------------------------------------------------------------------
        Public Property Enable() As ParameterDefinition.CDefineItem
            Get
                Return myEnable
            End Get
            Set(ByVal value As ParameterDefinition.CDefineItem)
                myEnable = value
            End Set
        End Property

        ''--------------------------------------------------------------------------
        '' 機能: Coronaプロパティ Direction
        ''--------------------------------------------------------------------------
        Public Property Direction() As CDirection
            Get
                Return myDirection
            End Get
            Set(ByVal value As CDirection)
                ' The setter accepts any CDirection unchecked. A Nothing here makes Copy fail on
                ' Direction.Copy and Equals fail on Direction.Equals.
                myDirection = value
            End Set
        End Property

        ''--------------------------------------------------------------------------
        '' 機能: Coronaプロパティ Width
        ''--------------------------------------------------------------------------
        Public Property Width() As ParameterDefinition.CDefineItem
            Get
                Return myWidth
            End Get
            Set(ByVal value As ParameterDefinition.CDefineItem)
                myWidth = value
            End Set
        End Property

        ''--------------------------------------------------------------------------
        '' 機能: Coronaプロパティ ReduceShift
        ''--------------------------------------------------------------------------
        Public Property ReduceShift() As ParameterDefinition.CDefineItem
            Get
                Return myReduceShift
            End Get
            Set(ByVal value As ParameterDefinition.CDefineItem)
                myReduceShift = value
            End Set
        End Property

#End Region

#Region "初期化処理"

        ''--------------------------------------------------------------------------
        '' 機能: 初期化処理
        ''--------------------------------------------------------------------------
        Public Sub New()
            MyBase.New()

            myEnable = New ParameterDefinition.CDefineItem
            ' The nested CDirection is created along with the items so that every member is
            ' non-Nothing right after construction.
            myDirection = New CDirection
            myWidth = New ParameterDefinition.CDefineItem
            myReduceShift = New ParameterDefinition.CDefineItem

        End Sub

#End Region

#Region "コピーメソッド"
        ''--------------------------------------------------------------------------
        '' 機能: このインスタンス情報をディープコピーします。
        ''--------------------------------------------------------------------------
        Public Function Copy() As CBindCreate
            ' The four members made by this constructor are all replaced by the assignments below.
            Dim tmpObject As CBindCreate = New CBindCreate

            'インスタンスの各プロパティの値をコピーする
            With tmpObject
                ' Enable is assigned as the same item, with no CDefineItem.Copy call, and so are
                ' Width and ReduceShift below. The copy and this object therefore share those
                ' three items.
                .Enable = Me.Enable
                ' Direction alone goes through Copy. The new object gets its own CDirection, so
                ' replacing or changing that nested object on one side does not affect the other,
                ' to the depth CDirection.Copy provides.
                .Direction = Me.Direction.Copy
                .Width = Me.Width
                .ReduceShift = Me.ReduceShift
            End With
            Return tmpObject
        End Function
#End Region

#Region "比較処理"
        ''--------------------------------------------------------------------------
        '' 機能: 自身と引数に渡された、指定のインスタンス情報が等しいか判断します。
        ''--------------------------------------------------------------------------
        Public Function Equals(ByVal objInfo As CBindCreate) As Boolean
            ' objInfo must not be Nothing. All four of its members are read directly, and the
            ' checks stop at the first pair that differs.
            With objInfo
                'Enable
                If Not (Me.Enable.Equals(.Enable)) Then
                    Return False
                End If
                'Direction
                If Not (Me.Direction.Equals(.Direction)) Then
                    ' For example, if Enable matches but the two CDirection objects compare
                    ' unequal, the method returns False here, and Width and ReduceShift are not
                    ' examined.
                    Return False
                End If
                'Width
                If Not (Me.Width.Equals(.Width)) Then
                    Return False
                End If
                'ReduceShift
                If Not (Me.ReduceShift.Equals(.ReduceShift)) Then
                    Return False
                End If
            End With
            ' Reached only when the three item comparisons and the nested direction comparison all
            ' returned True.
            Return True
        End Function

#End Region

    End Class
End Namespace
