' Holds two CDefineItem settings, SubjectNo and ContentsNo, created by the constructor; Copy
' carries both into a new instance, and Equals requires both to match.
Option Explicit On
Option Compare Binary

Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
    ''' <summary>
    ''' メールコンテンツ定形メールクラス
    ''' </summary>
    Public Class CEmailInfo
        ''' <summary>件名No.定義アイテム</summary>
        Private mySubjectNo As CDefineItem
        ''' <summary>本文No.定義アイテム</summary>
        Private myContentsNo As CDefineItem

#Region "プロパティ"
        ''' <summary>
        ''' 件名No.プロパティ
        ''' </summary>
        Public Property SubjectNo() As CDefineItem
            Get
                Return mySubjectNo
            End Get
            Set(ByVal Value As CDefineItem)
                mySubjectNo = Value
            End Set
        End Property

        ''' <summary>
        ''' 本文No.プロパティ
        ''' </summary>
        Public Property ContentsNo() As CDefineItem
            Get
                Return myContentsNo
            End Get
            Set(ByVal Value As CDefineItem)
                myContentsNo = Value
            End Set
        End Property
#End Region

#Region "コンストラクタ"
        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        Public Sub New()
            ' Both members exist from construction, which Copy and Equals rely on, since neither
            ' checks for Nothing.
            mySubjectNo = New CDefineItem()
            myContentsNo = New CDefineItem()
        End Sub
#End Region

#Region "メソッド"
        ''' <summary>
        ''' インスタンス値コピー
        ''' </summary>
        ''' <returns>このインスタンスと等価なインスタンス</returns>
        Public Function Copy() As CEmailInfo
            Dim copyToData As New CEmailInfo

            ' The values are assigned as they stand, without a Copy call on CDefineItem, and they
            ' replace the defaults that New created.
            With copyToData
                .SubjectNo = SubjectNo
                .ContentsNo = ContentsNo
            End With 'copyToDataに対するコピー終了

            Return copyToData
        End Function

        ''' <summary>
        ''' 比較処理
        ''' </summary>
        ''' <param name="objInfo">比較対象のインスタンス</param>
        ''' <returns>True:一致／False:不一致</returns>
        Public Overloads Function Equals(ByVal objInfo As CEmailInfo) As Boolean
            ' A Nothing argument throws a NullReferenceException here; when SubjectNo differs,
            ' ContentsNo is not compared and False returns at once.
            With objInfo
                If SubjectNo.Equals(.SubjectNo) = False Then
                    Return False
                End If

                If ContentsNo.Equals(.ContentsNo) = False Then
                    Return False
                End If
            End With 'objInfoに対する処理終了

            Return True
        End Function
#End Region
    End Class
End Namespace
