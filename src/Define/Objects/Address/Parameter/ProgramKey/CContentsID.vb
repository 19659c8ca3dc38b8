' Wraps a single CDefineItem, Enable, created in the constructor; Copy passes that value to a new
' instance, and Equals decides equality by Enable alone.
Option Explicit On
Option Compare Binary

Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
    ''' <summary>
    ''' コンテンツID許可/禁止定義クラス
    ''' </summary>
    Public Class CContentsID
        ''' <summary>許可禁止定義アイテム</summary>
        Private myEnable As CDefineItem

#Region "プロパティ"
        ''' <summary>
        ''' 使用許可/禁止プロパティ
        ''' </summary>
        Public Property Enable() As CDefineItem
            Get
                Return myEnable
            End Get
            Set(ByVal Value As CDefineItem)
                myEnable = Value
            End Set
        End Property
#End Region

#Region "コンストラクタ"
        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        Public Sub New()
            ' Creating Enable here keeps Copy and Equals from meeting Nothing, unless the setter
            ' stores it.
            myEnable = New CDefineItem()
        End Sub
#End Region

#Region "メソッド"
        ''' <summary>
        ''' インスタンス値コピー
        ''' </summary>
        ''' <returns>このインスタンスと等価なインスタンス</returns>
        Public Function Copy() As CContentsID
            Dim copyToData As New CContentsID

            With copyToData
                .Enable = Enable
            End With 'copyToDataに対するコピー終了

            Return copyToData
        End Function

        ''' <summary>
        ''' 比較処理
        ''' </summary>
        ''' <param name="objInfo">比較対象のインスタンス</param>
        ''' <returns>True:一致／False:不一致</returns>
        Public Overloads Function Equals(ByVal objInfo As CContentsID) As Boolean
            ' A Nothing argument throws a NullReferenceException here; otherwise the result is
            ' exactly the result of Enable's own Equals.
            With objInfo
                If Enable.Equals(.Enable) = False Then
                    Return False
                End If
            End With 'objInfoに対する処理終了

            Return True
        End Function
#End Region
    End Class
End Namespace
