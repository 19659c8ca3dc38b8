' Aggregates a capability setting from one parameter item (IfaxCapability) and three nested
' setting objects: CResolutionCapability, CPaperCapability and CCompression. The constructor
' creates all four members. Copy copies the three nested objects through their own Copy methods
' and passes the single item on as it is. Equals compares the item first and then each nested
' object through its own Equals, returning False at the first difference.
Imports ParameterDefinition = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
    ''----------------------------------------------------------------------------
    ''Class Name        :   Capability設定情報オブジェクトクラス
    ''----------------------------------------------------------------------------
    Public Class CCapability

        Private myIfaxCapability As ParameterDefinition.CDefineItem
        ''' <summary>
        ''' The three nested members each carry their own Copy and Equals, and this class relies on
        ''' both.
        ''' </summary>
        Private myResolutionCapability As CResolutionCapability
        Private myPaperCapability As CPaperCapability
        Private myCompression As CCompression

#Region "Coronaプロパティ"

        ''--------------------------------------------------------------------------
        '' 機能: Coronaプロパティ IfaxCapability
        ''--------------------------------------------------------------------------
        Public Property IfaxCapability() As ParameterDefinition.CDefineItem
            Get
                Return myIfaxCapability
            End Get
            Set(ByVal value As ParameterDefinition.CDefineItem)
                myIfaxCapability = value
            End Set
        End Property

        ''--------------------------------------------------------------------------
        '' 機能: Coronaプロパティ ResolutionCapability
        ''--------------------------------------------------------------------------
        Public Property ResolutionCapability() As CResolutionCapability
            Get
                Return myResolutionCapability
            End Get
            Set(ByVal value As CResolutionCapability)
                ' The setter accepts any CResolutionCapability unchecked. Copy and Equals call
                ' into it, so it must not be Nothing.
                myResolutionCapability = value
            End Set
        End Property

        ''--------------------------------------------------------------------------
        '' 機能: Coronaプロパティ PaperCapability
        ''--------------------------------------------------------------------------
        Public Property PaperCapability() As CPaperCapability
            Get
                Return myPaperCapability
            End Get
            Set(ByVal value As CPaperCapability)
                myPaperCapability = value
            End Set
        End Property

        ''--------------------------------------------------------------------------
        '' 機能: Coronaプロパティ Compression
        ''--------------------------------------------------------------------------
        Public Property Compression() As CCompression
            Get
                Return myCompression
            End Get
            Set(ByVal value As CCompression)
                myCompression = value
            End Set
        End Property

#End Region

#Region "初期化処理"
        ''--------------------------------------------------------------------------
        '' 機能: 初期化処理
        ''--------------------------------------------------------------------------
        Public Sub New()
            MyBase.New()

            ' All four members are created here, so a fresh CCapability has no Nothing member when
            ' Copy or Equals runs.
            myIfaxCapability = New ParameterDefinition.CDefineItem
            myResolutionCapability = New CResolutionCapability
            myPaperCapability = New CPaperCapability
            myCompression = New CCompression

        End Sub

#End Region

#Region "コピーメソッド"
        ''--------------------------------------------------------------------------
        '' 機能: このインスタンス情報をディープコピーします。
        ''--------------------------------------------------------------------------
        Public Function Copy() As CCapability
            ' The four members made by this constructor are replaced by the assignments below.
            Dim tmpObject As CCapability = New CCapability

            'インスタンスの各プロパティの値をコピーする
            With tmpObject
                ' IfaxCapability is assigned as the same item, without CDefineItem.Copy. The copy
                ' therefore shares this one item with the original.
                .IfaxCapability = Me.IfaxCapability
                ' The three nested objects are copied, so the result owns separate resolution,
                ' paper and compression objects, each as deep as its class's Copy makes it.
                .ResolutionCapability = Me.ResolutionCapability.Copy
                .PaperCapability = Me.PaperCapability.Copy
                .Compression = Me.Compression.Copy
            End With
            Return tmpObject
        End Function
#End Region

#Region "比較処理"
        ''--------------------------------------------------------------------------
        '' 機能: 自身と引数に渡された、指定のインスタンス情報が等しいか判断します。
        ''--------------------------------------------------------------------------
        Public Function Equals(ByVal objInfo As CCapability) As Boolean
            ' objInfo must not be Nothing. Its four members are read directly, and the checks run
            ' in declaration order.
            With objInfo
                'IfaxCapability
                If Not (Me.IfaxCapability.Equals(.IfaxCapability)) Then
                    Return False
                End If
                'ResolutionCapability
                If Not (Me.ResolutionCapability.Equals(.ResolutionCapability)) Then
                    Return False
                End If
                'PaperCapability
                If Not (Me.PaperCapability.Equals(.PaperCapability)) Then
                    Return False
                End If
                'Compression
                If Not (Me.Compression.Equals(.Compression)) Then
                    Return False
                End If
            End With
            ' Reached only when the item comparison and all three nested comparisons returned
            ' True.
            Return True
        End Function

#End Region

    End Class
End Namespace
