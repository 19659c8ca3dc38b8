' Holds two CDefineItem settings, AutoInfo and Line, which the constructor creates; Copy gives a
' new instance the same two values and Equals compares them in that order.
Option Explicit On
Option Compare Binary

Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
    ''' <summary>
    ''' 通信回線定義クラス
    ''' </summary>
    Public Class CCommLine
        ''' <summary>オート設定有無定義アイテム</summary>
        Private myAutoInfo As CDefineItem
        ''' <summary>回線定義アイテム</summary>
        Private myLine As CDefineItem

#Region "プロパティ"
        ''' <summary>
        ''' オート設定有無プロパティ
        ''' </summary>
        Public Property AutoInfo() As CDefineItem
            Get
                Return myAutoInfo
            End Get
            Set(ByVal Value As CDefineItem)
                myAutoInfo = Value
            End Set
        End Property

        ''' <summary>
        ''' 回線定義プロパティ
        ''' </summary>
        Public Property Line() As CDefineItem
            Get
                Return myLine
            End Get
            Set(ByVal Value As CDefineItem)
                myLine = Value
            End Set
        End Property
#End Region

#Region "コンストラクタ"
        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        Public Sub New()
            ' Both members start as new instances, so Copy and Equals can call into them without
            ' Nothing checks; a setter that later receives Nothing removes that guarantee.
            myAutoInfo = New CDefineItem()
            myLine = New CDefineItem()
        End Sub
#End Region

#Region "メソッド"
        ''' <summary>
        ''' インスタンス値コピー
        ''' </summary>
        ''' <returns>このインスタンスと等価なインスタンス</returns>
        Public Function Copy() As CCommLine
            Dim copyToData As New CCommLine

            With copyToData
                ' Both values are assigned as they stand, without a Copy call on CDefineItem, and
                ' they replace the defaults that the New call created.
                .AutoInfo = AutoInfo
                .Line = Line
            End With 'copyToDataに対するコピー終了

            Return copyToData
        End Function

        ''' <summary>
        ''' 比較処理
        ''' </summary>
        ''' <param name="objInfo">比較対象のインスタンス</param>
        ''' <returns>True:一致／False:不一致</returns>
        Public Overloads Function Equals(ByVal objInfo As CCommLine) As Boolean
            ' A Nothing argument throws a NullReferenceException here; when AutoInfo differs, Line
            ' is never compared and False returns at once.
            With objInfo
                If AutoInfo.Equals(.AutoInfo) = False Then
                    Return False
                End If

                If Line.Equals(.Line) = False Then
                    Return False
                End If
            End With 'objInfoに対する処理終了

            Return True
        End Function
#End Region
    End Class
End Namespace
