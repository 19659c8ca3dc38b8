' Holds three CDefineItem settings, Enable, FormNumber and StartNumber, all created in the
' constructor. Copy moves the three values into a new instance as they stand. Equals compares them
' in that order and stops at the first difference.
Option Explicit On
Option Compare Binary

Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
    ''' <summary>
    ''' 発信管理番号クラス
    ''' </summary>
    Public Class CDistributionNumber
        ''' <summary>許可禁止定義アイテム</summary>
        Private myEnable As CDefineItem
        ''' <summary>帳票番号定義アイテム</summary>
        Private myFormNumber As CDefineItem
        ''' <summary>開始番号定義アイテム</summary>
        Private myStartNumber As CDefineItem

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

        ''' <summary>
        ''' 帳票番号プロパティ
        ''' </summary>
        Public Property FormNumber() As CDefineItem
            Get
                Return myFormNumber
            End Get
            Set(ByVal Value As CDefineItem)
                myFormNumber = Value
            End Set
        End Property

        ''' <summary>
        ''' 開始番号プロパティ
        ''' </summary>
        Public Property StartNumber() As CDefineItem
            Get
                Return myStartNumber
            End Get
            Set(ByVal Value As CDefineItem)
                myStartNumber = Value
            End Set
        End Property
#End Region

#Region "コンストラクタ"
        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        Public Sub New()
            ' Creating all three up front means Copy and Equals never meet Nothing, unless a
            ' setter stores it.
            myEnable = New CDefineItem()
            myFormNumber = New CDefineItem()
            myStartNumber = New CDefineItem()
        End Sub
#End Region

#Region "メソッド"
        ''' <summary>
        ''' インスタンス値コピー
        ''' </summary>
        ''' <returns>このインスタンスと等価なインスタンス</returns>
        Public Function Copy() As CDistributionNumber
            Dim copyToData As New CDistributionNumber

            ' Each default made by New is overwritten here. No Copy call is made on CDefineItem,
            ' so how detached the result is from this object depends on that type.
            With copyToData
                .Enable = Enable
                .FormNumber = FormNumber
                .StartNumber = StartNumber
            End With 'copyToDataに対するコピー終了

            Return copyToData
        End Function

        ''' <summary>
        ''' 比較処理
        ''' </summary>
        ''' <param name="objInfo">比較対象のインスタンス</param>
        ''' <returns>True:一致／False:不一致</returns>
        Public Overloads Function Equals(ByVal objInfo As CDistributionNumber) As Boolean
            ' A Nothing argument throws a NullReferenceException. For example, objects with equal
            ' Enable and FormNumber but a different StartNumber return False only after all three
            ' checks, while a differing Enable returns False after one.
            With objInfo
                If Enable.Equals(.Enable) = False Then
                    Return False
                End If

                If FormNumber.Equals(.FormNumber) = False Then
                    Return False
                End If

                If StartNumber.Equals(.StartNumber) = False Then
                    Return False
                End If
            End With 'objInfoに対する処理終了

            Return True
        End Function
#End Region
    End Class
End Namespace
