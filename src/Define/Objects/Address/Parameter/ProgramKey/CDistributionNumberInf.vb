' Holds three CDefineItem settings, NumberString, FormNumber and StartNumber, with NumberString in
' place of the Enable member that CDistributionNumber has. The constructor creates all three. Copy
' passes the values to a new instance as they stand, and Equals compares them in declaration
' order.
Option Explicit On
Option Compare Binary

Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
    ''' <summary>
    ''' 発信管理番号情報クラス(固定)
    ''' </summary>
    Public Class CDistributionNumberInf
        ''' <summary>管理番号定義アイテム</summary>
        Private myNumberString As CDefineItem
        ''' <summary>帳票番号定義アイテム</summary>
        Private myFormNumber As CDefineItem
        ''' <summary>開始番号定義アイテム</summary>
        Private myStartNumber As CDefineItem

#Region "プロパティ"
        ''' <summary>
        ''' 管理番号プロパティ
        ''' </summary>
        Public Property NumberString() As CDefineItem
            Get
                Return myNumberString
            End Get
            Set(ByVal Value As CDefineItem)
                myNumberString = Value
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
            ' All three start as new instances, so Copy and Equals can call into them without
            ' Nothing checks.
            myNumberString = New CDefineItem()
            myFormNumber = New CDefineItem()
            myStartNumber = New CDefineItem()
        End Sub
#End Region

#Region "メソッド"
        ''' <summary>
        ''' インスタンス値コピー
        ''' </summary>
        ''' <returns>このインスタンスと等価なインスタンス</returns>
        Public Function Copy() As CDistributionNumberInf
            Dim copyToData As New CDistributionNumberInf

            ' The values are assigned without a Copy call on CDefineItem, and they replace every
            ' default made by New.
            With copyToData
                .NumberString = NumberString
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
        Public Overloads Function Equals(ByVal objInfo As CDistributionNumberInf) As Boolean
            ' A Nothing argument throws a NullReferenceException here. The first mismatch returns
            ' False: with NumberString different, FormNumber and StartNumber are never compared.
            With objInfo
                If NumberString.Equals(.NumberString) = False Then
                    Return False
                End If

                If FormNumber.Equals(.FormNumber) = False Then
                    Return False
                End If

                If StartNumber.Equals(.StartNumber) = False Then
                    Return False
                End If
            End With 'objInfoに対する処理終了

            ' This line is reached only when all three members match; calls made through an
            ' Object-typed reference do not reach this Overloads.
            Return True
        End Function
#End Region
    End Class
End Namespace
