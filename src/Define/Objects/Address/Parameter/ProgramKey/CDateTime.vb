' Holds three CDefineItem settings, Enable, DateType and TimeType, which the constructor creates
' up front. Copy gives a new instance the same three values as they stand. Equals compares them in
' that order and returns False at the first difference.
Option Explicit On
Option Compare Binary

Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
    ''' <summary>
    ''' 時日付クラス
    ''' </summary>
    Public Class CDateTime
        ''' <summary>許可禁止定義アイテム</summary>
        Private myEnable As CDefineItem
        ''' <summary>表示形式定義アイテム</summary>
        Private myDateType As CDefineItem
        ''' <summary>時刻表示形式定義アイテム</summary>
        Private myTimeType As CDefineItem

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
        ''' 表示形式プロパティ
        ''' </summary>
        Public Property DateType() As CDefineItem
            Get
                Return myDateType
            End Get
            Set(ByVal Value As CDefineItem)
                myDateType = Value
            End Set
        End Property

        ''' <summary>
        ''' 時刻表示形式プロパティ
        ''' </summary>
        Public Property TimeType() As CDefineItem
            Get
                Return myTimeType
            End Get
            Set(ByVal Value As CDefineItem)
                myTimeType = Value
            End Set
        End Property
#End Region

#Region "コンストラクタ"
        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        Public Sub New()
            ' Creating all three here lets Copy and Equals run without Nothing checks; a setter
            ' given Nothing removes that guarantee.
            myEnable = New CDefineItem()
            myDateType = New CDefineItem()
            myTimeType = New CDefineItem()
        End Sub
#End Region

#Region "メソッド"
        ''' <summary>
        ''' インスタンス値コピー
        ''' </summary>
        ''' <returns>このインスタンスと等価なインスタンス</returns>
        Public Function Copy() As CDateTime
            ' The defaults from this New call are replaced for all three members below, so none of
            ' them survive in the result.
            Dim copyToData As New CDateTime

            With copyToData
                .Enable = Enable
                .DateType = DateType
                .TimeType = TimeType
            End With 'copyToDataに対するコピー終了

            Return copyToData
        End Function

        ''' <summary>
        ''' 比較処理
        ''' </summary>
        ''' <param name="objInfo">比較対象のインスタンス</param>
        ''' <returns>True:一致／False:不一致</returns>
        Public Overloads Function Equals(ByVal objInfo As CDateTime) As Boolean
            ' A Nothing argument throws a NullReferenceException here. For example, objects that
            ' are equal in Enable but differ in DateType return False without TimeType being
            ' compared.
            With objInfo
                If Enable.Equals(.Enable) = False Then
                    Return False
                End If

                If DateType.Equals(.DateType) = False Then
                    Return False
                End If

                If TimeType.Equals(.TimeType) = False Then
                    Return False
                End If
            End With 'objInfoに対する処理終了

            Return True
        End Function
#End Region
    End Class
End Namespace
