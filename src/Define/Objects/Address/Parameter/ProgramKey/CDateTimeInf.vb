' Holds two CDefineItem settings, DateType and TimeType, with no Enable member, and supports
' copying them into a new instance and comparing them between instances.
Option Explicit On
Option Compare Binary

Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
    ''' <summary>
    ''' 時日付情報クラス(固定)
    ''' </summary>
    Public Class CDateTimeInf
        ''' <summary>表示形式定義アイテム</summary>
        Private myDateType As CDefineItem
        ''' <summary>時刻表示形式定義アイテム</summary>
        Private myTimeType As CDefineItem

#Region "プロパティ"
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
            ' Both members exist from construction, so Copy and Equals need no Nothing checks
            ' unless a setter stores Nothing.
            myDateType = New CDefineItem()
            myTimeType = New CDefineItem()
        End Sub
#End Region

#Region "メソッド"
        ''' <summary>
        ''' インスタンス値コピー
        ''' </summary>
        ''' <returns>このインスタンスと等価なインスタンス</returns>
        Public Function Copy() As CDateTimeInf
            Dim copyToData As New CDateTimeInf

            ' Both values are assigned as they stand, with no Copy call on CDefineItem, and they
            ' replace the defaults that New created.
            With copyToData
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
        Public Overloads Function Equals(ByVal objInfo As CDateTimeInf) As Boolean
            ' Passing Nothing throws a NullReferenceException. A DateType mismatch returns False
            ' before TimeType is compared, and True needs both members to match.
            With objInfo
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
