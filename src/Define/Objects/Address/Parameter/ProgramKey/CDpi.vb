' Pairs two CDefineItem settings, X and Y, in the same way as CDimension2: both are created up
' front, copied as they stand and compared X first.
Option Explicit On
Option Compare Binary

Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
    ''' <summary>
    ''' Dpi定義クラス
    ''' </summary>
    Public Class CDpi
        ''' <summary>主走査定義アイテム</summary>
        Private myX As CDefineItem
        ''' <summary>副走査定義アイテム</summary>
        Private myY As CDefineItem

#Region "プロパティ"
        ''' <summary>
        ''' 主走査プロパティ
        ''' </summary>
        Public Property X() As CDefineItem
            Get
                Return myX
            End Get
            Set(ByVal Value As CDefineItem)
                myX = Value
            End Set
        End Property

        ''' <summary>
        ''' 副走査プロパティ
        ''' </summary>
        Public Property Y() As CDefineItem
            Get
                Return myY
            End Get
            Set(ByVal Value As CDefineItem)
                myY = Value
            End Set
        End Property
#End Region

#Region "コンストラクタ"
        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        Public Sub New()
            ' Creating both here keeps Copy and Equals free of Nothing checks, unless a setter
            ' stores Nothing.
            myX = New CDefineItem()
            myY = New CDefineItem()
        End Sub
#End Region

#Region "メソッド"
        ''' <summary>
        ''' インスタンス値コピー
        ''' </summary>
        ''' <returns>このインスタンスと等価なインスタンス</returns>
        Public Function Copy() As CDpi
            Dim copyToData As New CDpi

            ' X and Y are assigned as they stand, with no Copy call on CDefineItem, and they
            ' overwrite the defaults from New.
            With copyToData
                .X = X
                .Y = Y
            End With 'copyToDataに対するコピー終了

            Return copyToData
        End Function

        ''' <summary>
        ''' 比較処理
        ''' </summary>
        ''' <param name="objInfo">比較対象のインスタンス</param>
        ''' <returns>True:一致／False:不一致</returns>
        Public Overloads Function Equals(ByVal objInfo As CDpi) As Boolean
            ' A Nothing argument throws a NullReferenceException here; if X differs, Y is never
            ' compared and False returns.
            With objInfo
                If X.Equals(.X) = False Then
                    Return False
                End If

                If Y.Equals(.Y) = False Then
                    Return False
                End If
            End With 'objInfoに対する処理終了

            Return True
        End Function
#End Region
    End Class
End Namespace
