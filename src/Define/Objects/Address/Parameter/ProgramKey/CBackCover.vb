' Groups three parameter items of a back cover setting: Enable, Insertion and PaperSource. The
' constructor fills each with a new CDefineItem. Copy returns a new CBackCover whose properties
' are assigned this instance's own items. Equals checks the three items in declaration order and
' stops at the first mismatch.
Imports ParameterDefinition = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
    ''----------------------------------------------------------------------------
    ''Class Name        :   BackCover設定情報オブジェクトクラス
    ''----------------------------------------------------------------------------
    Public Class CBackCover

        Private myEnable As ParameterDefinition.CDefineItem
        Private myInsertion As ParameterDefinition.CDefineItem
        Private myPaperSource As ParameterDefinition.CDefineItem

#Region "Coronaプロパティ"

        ''--------------------------------------------------------------------------
        '' 機能: Coronaプロパティ Enable
        ''--------------------------------------------------------------------------
        Public Property Enable() As ParameterDefinition.CDefineItem
            Get
                Return myEnable
            End Get
            Set(ByVal value As ParameterDefinition.CDefineItem)
                ' The setter accepts any value without a check. Copy and Equals call into each
                ' item, so all three properties need a non-Nothing item before either method is
                ' used.
                myEnable = value
            End Set
        End Property

        ''--------------------------------------------------------------------------
        '' 機能: Coronaプロパティ Insertion
        ''--------------------------------------------------------------------------
        Public Property Insertion() As ParameterDefinition.CDefineItem
            Get
                Return myInsertion
            End Get
            Set(ByVal value As ParameterDefinition.CDefineItem)
                myInsertion = value
            End Set
        End Property

        ''--------------------------------------------------------------------------
        '' 機能: Coronaプロパティ PaperSource
        ''--------------------------------------------------------------------------
        Public Property PaperSource() As ParameterDefinition.CDefineItem
            Get
                Return myPaperSource
            End Get
            Set(ByVal value As ParameterDefinition.CDefineItem)
                myPaperSource = value
            End Set
        End Property

#End Region

#Region "初期化処理"

        ''--------------------------------------------------------------------------
        '' 機能: 初期化処理
        ''--------------------------------------------------------------------------
        Public Sub New()
            MyBase.New()

            ' Each item is created here so that a freshly built object can be copied and compared
            ' without a Nothing member.
            myEnable = New ParameterDefinition.CDefineItem
            myInsertion = New ParameterDefinition.CDefineItem
            myPaperSource = New ParameterDefinition.CDefineItem

        End Sub

#End Region

#Region "コピーメソッド"
        ''--------------------------------------------------------------------------
        '' 機能: このインスタンス情報をディープコピーします。
        ''--------------------------------------------------------------------------
        Public Function Copy() As CBackCover
            ' The three defaults made by this constructor are replaced by the assignments below,
            ' so they never reach the caller.
            Dim tmpObject As CBackCover = New CBackCover

            'インスタンスの各プロパティの値をコピーする
            With tmpObject
                ' The items are assigned as they stand, without CDefineItem.Copy. The new object
                ' therefore holds the same three items as this one, and altering an item's
                ' contents through either object is seen by both. Assigning a different item to a
                ' property affects only the object it is assigned on.
                .Enable = Me.Enable
                .Insertion = Me.Insertion
                .PaperSource = Me.PaperSource
            End With
            Return tmpObject
        End Function
#End Region

#Region "比較処理"
        ''--------------------------------------------------------------------------
        '' 機能: 自身と引数に渡された、指定のインスタンス情報が等しいか判断します。
        ''--------------------------------------------------------------------------
        Public Function Equals(ByVal objInfo As CBackCover) As Boolean
            ' objInfo must not be Nothing, because its properties are read directly inside the
            ' With block. The checks run Enable, Insertion, PaperSource, and each one calls this
            ' object's item Equals with the matching item of objInfo.
            With objInfo
                'Enable
                If Not (Me.Enable.Equals(.Enable)) Then
                    Return False
                End If
                'Insertion
                If Not (Me.Insertion.Equals(.Insertion)) Then
                    ' For example, when Enable matches but Insertion differs, the method returns
                    ' False here and PaperSource is never compared.
                    Return False
                End If
                'PaperSource
                If Not (Me.PaperSource.Equals(.PaperSource)) Then
                    Return False
                End If
            End With
            ' Reached only after all three item comparisons returned True.
            Return True
        End Function

#End Region

    End Class
End Namespace
