' Holds two parameter items, ArraySize and BoxJobID, as one box job ID list setting. The
' constructor creates both items. Copy assigns them to a new CBoxJobIDList. Equals compares
' ArraySize first and then BoxJobID. Nothing in this class keeps ArraySize consistent with
' BoxJobID; each item is set independently through its property.
Imports ParameterDefinition = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
    ''----------------------------------------------------------------------------
    ''Class Name        :   BoxJobIDList設定情報オブジェクトクラス
    ''----------------------------------------------------------------------------
    Public Class CBoxJobIDList

        Private myArraySize As ParameterDefinition.CDefineItem
        Private myBoxJobID As ParameterDefinition.CDefineItem

#Region "Coronaプロパティ"

        ''--------------------------------------------------------------------------
        '' 機能: Coronaプロパティ ArraySize
        ''--------------------------------------------------------------------------
        Public Property ArraySize() As ParameterDefinition.CDefineItem
            Get
                Return myArraySize
            End Get
            Set(ByVal value As ParameterDefinition.CDefineItem)
                ' The setter takes any item unchecked and does not adjust BoxJobID. Callers that
                ' rely on the two items agreeing must keep them in step themselves.
                myArraySize = value
            End Set
        End Property

        ''--------------------------------------------------------------------------
        '' 機能: Coronaプロパティ BoxJobID
        ''--------------------------------------------------------------------------
        Public Property BoxJobID() As ParameterDefinition.CDefineItem
            Get
                Return myBoxJobID
            End Get
            Set(ByVal value As ParameterDefinition.CDefineItem)
                myBoxJobID = value
            End Set
        End Property

#End Region

#Region "初期化処理"

        ''--------------------------------------------------------------------------
        '' 機能: 初期化処理
        ''--------------------------------------------------------------------------
        Public Sub New()
            MyBase.New()

            ' Both items are created here so Copy and Equals can be used on a freshly built
            ' object.
            myArraySize = New ParameterDefinition.CDefineItem
            myBoxJobID = New ParameterDefinition.CDefineItem

        End Sub

#End Region

#Region "コピーメソッド"
        ''--------------------------------------------------------------------------
        '' 機能: このインスタンス情報をディープコピーします。
        ''--------------------------------------------------------------------------
        Public Function Copy() As CBoxJobIDList
            ' The constructor's default items are overwritten by the assignments below.
            Dim tmpObject As CBoxJobIDList = New CBoxJobIDList

            'インスタンスの各プロパティの値をコピーする
            With tmpObject
                ' ArraySize and BoxJobID are passed to the new object as the same items, not as
                ' CDefineItem.Copy results.
                .ArraySize = Me.ArraySize
                .BoxJobID = Me.BoxJobID
            End With
            Return tmpObject
        End Function
#End Region

#Region "比較処理"
        ''--------------------------------------------------------------------------
        '' 機能: 自身と引数に渡された、指定のインスタンス情報が等しいか判断します。
        ''--------------------------------------------------------------------------
        Public Function Equals(ByVal objInfo As CBoxJobIDList) As Boolean
            ' objInfo must not be Nothing, because its two items are read directly.
            With objInfo
                'ArraySize
                If Not (Me.ArraySize.Equals(.ArraySize)) Then
                    Return False
                End If
                'BoxJobID
                If Not (Me.BoxJobID.Equals(.BoxJobID)) Then
                    Return False
                End If
            End With
            ' Reached only when both item comparisons returned True.
            Return True
        End Function

#End Region

    End Class
End Namespace
