' Represents a box mode setting as two parameter items: Name and BoxID. The constructor creates
' both items. Copy assigns this instance's items to a new CBoxMode. Equals checks Name first and
' BoxID second, returning False on the first mismatch.
Imports ParameterDefinition = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
    ''----------------------------------------------------------------------------
    ''Class Name        :   BoxMode設定情報オブジェクトクラス
    ''----------------------------------------------------------------------------
    Public Class CBoxMode

        Private myName As ParameterDefinition.CDefineItem
        Private myBoxID As ParameterDefinition.CDefineItem

#Region "Coronaプロパティ"

        ''--------------------------------------------------------------------------
        '' 機能: Coronaプロパティ Name
        ''--------------------------------------------------------------------------
        Public Property Name() As ParameterDefinition.CDefineItem
            Get
                Return myName
            End Get
            Set(ByVal value As ParameterDefinition.CDefineItem)
                ' The setter stores the item unchecked. Copy and Equals both need Name to be
                ' non-Nothing.
                myName = value
            End Set
        End Property

        ''--------------------------------------------------------------------------
        '' 機能: Coronaプロパティ BoxID
        ''--------------------------------------------------------------------------
        Public Property BoxID() As ParameterDefinition.CDefineItem
            Get
                Return myBoxID
            End Get
            Set(ByVal value As ParameterDefinition.CDefineItem)
                myBoxID = value
            End Set
        End Property

#End Region

#Region "初期化処理"

        ''--------------------------------------------------------------------------
        '' 機能: 初期化処理
        ''--------------------------------------------------------------------------
        Public Sub New()
            MyBase.New()

            ' Both items are created so a new CBoxMode can be copied and compared without a
            ' Nothing member.
            myName = New ParameterDefinition.CDefineItem
            myBoxID = New ParameterDefinition.CDefineItem

        End Sub

#End Region

#Region "コピーメソッド"
        ''--------------------------------------------------------------------------
        '' 機能: このインスタンス情報をディープコピーします。
        ''--------------------------------------------------------------------------
        Public Function Copy() As CBoxMode
            ' The constructor's two default items are replaced straight away.
            Dim tmpObject As CBoxMode = New CBoxMode

            'インスタンスの各プロパティの値をコピーする
            With tmpObject
                ' Name and BoxID are assigned by reference without CDefineItem.Copy. Both CBoxMode
                ' objects therefore refer to the same two items.
                .Name = Me.Name
                .BoxID = Me.BoxID
            End With
            Return tmpObject
        End Function
#End Region

#Region "比較処理"
        ''--------------------------------------------------------------------------
        '' 機能: 自身と引数に渡された、指定のインスタンス情報が等しいか判断します。
        ''--------------------------------------------------------------------------
        Public Function Equals(ByVal objInfo As CBoxMode) As Boolean
            ' objInfo must not be Nothing, because its Name and BoxID are read directly.
            With objInfo
                'Name
                If Not (Me.Name.Equals(.Name)) Then
                    Return False
                End If
                'BoxID
                If Not (Me.BoxID.Equals(.BoxID)) Then
                    Return False
                End If
            End With
            ' Reached only when both item comparisons returned True.
            Return True
        End Function

#End Region

    End Class
End Namespace
