' Represents a colour balance setting as four parameter items, one each for yellow, magenta, cyan
' and black. The constructor gives each channel a new CDefineItem. Copy produces a new CBalance
' that is handed this instance's four items. Equals walks the channels in yellow, magenta, cyan,
' black order and reports False as soon as one pair differs.
Imports ParameterDefinition = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
    ''----------------------------------------------------------------------------
    ''Class Name        :   Balance設定情報オブジェクトクラス
    ''----------------------------------------------------------------------------
    Public Class CBalance

        ''' <summary>
        ''' The four channel items use the same yellow, magenta, cyan, black order in the fields,
        ''' the constructor, Copy and Equals. Any new channel has to be added to all four places to
        ''' take part in copying and comparison.
        ''' </summary>
        Private myYellow As ParameterDefinition.CDefineItem
        Private myMagenta As ParameterDefinition.CDefineItem
        Private myCyan As ParameterDefinition.CDefineItem
        Private myBlack As ParameterDefinition.CDefineItem

#Region "Coronaプロパティ"

        ''--------------------------------------------------------------------------
        '' 機能: Coronaプロパティ Yellow
        ''--------------------------------------------------------------------------
        Public Property Yellow() As ParameterDefinition.CDefineItem
            Get
                Return myYellow
            End Get
            Set(ByVal value As ParameterDefinition.CDefineItem)
                ' The setter does not check its value. A Nothing stored here makes both Copy and
                ' Equals fail when they reach the Yellow item.
                myYellow = value
            End Set
        End Property

        ''--------------------------------------------------------------------------
        '' 機能: Coronaプロパティ Magenta
        ''--------------------------------------------------------------------------
        Public Property Magenta() As ParameterDefinition.CDefineItem
            Get
                Return myMagenta
            End Get
            Set(ByVal value As ParameterDefinition.CDefineItem)
                myMagenta = value
            End Set
        End Property

        ''--------------------------------------------------------------------------
        '' 機能: Coronaプロパティ Cyan
        ''--------------------------------------------------------------------------
        Public Property Cyan() As ParameterDefinition.CDefineItem
            Get
                Return myCyan
            End Get
            Set(ByVal value As ParameterDefinition.CDefineItem)
                myCyan = value
            End Set
        End Property

        ''--------------------------------------------------------------------------
        '' 機能: Coronaプロパティ Black
        ''--------------------------------------------------------------------------
        Public Property Black() As ParameterDefinition.CDefineItem
            Get
                Return myBlack
            End Get
            Set(ByVal value As ParameterDefinition.CDefineItem)
                myBlack = value
            End Set
        End Property

#End Region

#Region "初期化処理"

        ''--------------------------------------------------------------------------
        '' 機能: 初期化処理
        ''--------------------------------------------------------------------------
        Public Sub New()
            MyBase.New()

            ' All four channels get their own item so that Copy and Equals can be used on a
            ' freshly built object.
            myYellow = New ParameterDefinition.CDefineItem
            myMagenta = New ParameterDefinition.CDefineItem
            myCyan = New ParameterDefinition.CDefineItem
            myBlack = New ParameterDefinition.CDefineItem

        End Sub

#End Region

#Region "コピーメソッド"
        ''--------------------------------------------------------------------------
        '' 機能: このインスタンス情報をディープコピーします。
        ''--------------------------------------------------------------------------
        Public Function Copy() As CBalance
            ' The four channel items created by this constructor are overwritten straight away by
            ' the assignments below.
            Dim tmpObject As CBalance = New CBalance

            'インスタンスの各プロパティの値をコピーする
            With tmpObject
                ' The channel items are assigned without CDefineItem.Copy, so the result refers to
                ' the same four items as this object. A change to an item's contents through one
                ' balance object is visible through the other, while replacing an item via a
                ' property stays local to that object.
                .Yellow = Me.Yellow
                .Magenta = Me.Magenta
                .Cyan = Me.Cyan
                .Black = Me.Black
            End With
            Return tmpObject
        End Function
#End Region

#Region "比較処理"
        ''--------------------------------------------------------------------------
        '' 機能: 自身と引数に渡された、指定のインスタンス情報が等しいか判断します。
        ''--------------------------------------------------------------------------
        Public Function Equals(ByVal objInfo As CBalance) As Boolean
            ' objInfo must not be Nothing, because each channel is read from it directly inside
            ' the With block.
            With objInfo
                'Yellow
                If Not (Me.Yellow.Equals(.Yellow)) Then
                    Return False
                End If
                'Magenta
                If Not (Me.Magenta.Equals(.Magenta)) Then
                    Return False
                End If
                'Cyan
                If Not (Me.Cyan.Equals(.Cyan)) Then
                    Return False
                End If
                'Black
                If Not (Me.Black.Equals(.Black)) Then
                    Return False
                End If

            End With
            ' Reached only when all four channel comparisons returned True.
            Return True
        End Function

#End Region

    End Class
End Namespace
