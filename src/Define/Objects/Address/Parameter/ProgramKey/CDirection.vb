' Holds two CDefineItem settings, exposed as AutoInfo and Direction, which the constructor
' creates; Copy passes both to a new instance, and Equals requires both to match, checking
' AutoInfo first.
Option Explicit On
Option Compare Binary

Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
    ''' <summary>
    ''' 方向定義クラス
    ''' </summary>
    Public Class CDirection
        ''' <summary>オート設定有無定義アイテム</summary>
        Private myAuto As CDefineItem
        ''' <summary>方向定義アイテム</summary>
        Private myDirection As CDefineItem

#Region "プロパティ"
        ''' <summary>
        ''' オート設定有無プロパティ
        ''' </summary>
        Public Property AutoInfo() As CDefineItem
            Get
                ' AutoInfo reads and writes the field myAuto, not a field named myAutoInfo as in
                ' CCommLine, so a search by the property's name will not find the storage.
                Return myAuto
            End Get
            Set(ByVal Value As CDefineItem)
                myAuto = Value
            End Set
        End Property

        ''' <summary>
        ''' 方向プロパティ
        ''' </summary>
        Public Property Direction() As CDefineItem
            Get
                Return myDirection
            End Get
            Set(ByVal Value As CDefineItem)
                myDirection = Value
            End Set
        End Property
#End Region

#Region "コンストラクタ"
        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        Public Sub New()
            myAuto = New CDefineItem()
            myDirection = New CDefineItem()
        End Sub
#End Region

#Region "メソッド"
        ''' <summary>
        ''' インスタンス値コピー
        ''' </summary>
        ''' <returns>このインスタンスと等価なインスタンス</returns>
        Public Function Copy() As CDirection
            Dim copyToData As New CDirection

            ' Both values go across as they stand, with no Copy call on CDefineItem, and they
            ' replace the defaults from New.
            With copyToData
                .AutoInfo = AutoInfo
                .Direction = Direction
            End With 'copyToDataに対するコピー終了

            Return copyToData
        End Function

        ''' <summary>
        ''' 比較処理
        ''' </summary>
        ''' <param name="objInfo">比較対象のインスタンス</param>
        ''' <returns>True:一致／False:不一致</returns>
        Public Overloads Function Equals(ByVal objInfo As CDirection) As Boolean
            ' A Nothing argument throws a NullReferenceException here; if AutoInfo differs,
            ' Direction is never compared.
            With objInfo
                If AutoInfo.Equals(.AutoInfo) = False Then
                    Return False
                End If

                If Direction.Equals(.Direction) = False Then
                    Return False
                End If
            End With 'objInfoに対する処理終了

            Return True
        End Function
#End Region
    End Class
End Namespace
