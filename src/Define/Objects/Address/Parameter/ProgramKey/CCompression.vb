' Holds four CDefineItem settings named Mh, Mr, Mmr and Jbig as one unit that can be duplicated
' and compared. The constructor creates all four, so neither Copy nor Equals meets Nothing unless
' a setter stores it. Copy carries the four values across as they stand, and Equals checks them in
' the order Mh, Mr, Mmr, Jbig, returning at the first difference.
Option Explicit On
Option Compare Binary

Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
    ''' <summary>
    ''' 圧縮情報定義クラス
    ''' </summary>
    Public Class CCompression
        ''' <summary>Mh定義アイテム</summary>
        Private myMh As CDefineItem
        ''' <summary>Mr定義アイテム</summary>
        Private myMr As CDefineItem
        ''' <summary>Mmr定義アイテム</summary>
        Private myMmr As CDefineItem
        ''' <summary>Jbig定義アイテム</summary>
        Private myJbig As CDefineItem

#Region "プロパティ"
        ''' <summary>
        ''' Mhプロパティ
        ''' </summary>
        Public Property Mh() As CDefineItem
            Get
                Return myMh
            End Get
            Set(ByVal Value As CDefineItem)
                myMh = Value
            End Set
        End Property

        ''' <summary>
        ''' Mrプロパティ
        ''' </summary>
        Public Property Mr() As CDefineItem
            Get
                Return myMr
            End Get
            Set(ByVal Value As CDefineItem)
                myMr = Value
            End Set
        End Property

        ''' <summary>
        ''' Mmrプロパティ
        ''' </summary>
        Public Property Mmr() As CDefineItem
            Get
                Return myMmr
            End Get
            Set(ByVal Value As CDefineItem)
                myMmr = Value
            End Set
        End Property

        ''' <summary>
        ''' Jbigプロパティ
        ''' </summary>
        Public Property Jbig() As CDefineItem
            Get
                Return myJbig
            End Get
            Set(ByVal Value As CDefineItem)
                myJbig = Value
            End Set
        End Property
#End Region

#Region "コンストラクタ"
        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        Public Sub New()
            myMh = New CDefineItem()
            myMr = New CDefineItem()
            myMmr = New CDefineItem()
            myJbig = New CDefineItem()
        End Sub
#End Region

#Region "メソッド"
        ''' <summary>
        ''' インスタンス値コピー
        ''' </summary>
        ''' <returns>このインスタンスと等価なインスタンス</returns>
        Public Function Copy() As CCompression
            ' Each default made by New is overwritten in the With block below, so a member added
            ' to the class must also be assigned there or the copy keeps a fresh default.
            Dim copyToData As New CCompression

            With copyToData
                ' The values are assigned without a Copy call on CDefineItem, so whether the copy
                ' and this object share items depends on CDefineItem.
                .Mh = Mh
                .Mr = Mr
                .Mmr = Mmr
                .Jbig = Jbig
            End With 'copyToDataに対するコピー終了

            Return copyToData
        End Function

        ''' <summary>
        ''' 比較処理
        ''' </summary>
        ''' <param name="objInfo">比較対象のインスタンス</param>
        ''' <returns>True:一致／False:不一致</returns>
        Public Overloads Function Equals(ByVal objInfo As CCompression) As Boolean
            ' Passing Nothing throws a NullReferenceException at the read of .Mh. For example, two
            ' objects that are equal in Mh and Mr but differ in Mmr return False without Jbig
            ' being looked at.
            With objInfo
                If Mh.Equals(.Mh) = False Then
                    Return False
                End If

                If Mr.Equals(.Mr) = False Then
                    Return False
                End If

                If Mmr.Equals(.Mmr) = False Then
                    Return False
                End If

                If Jbig.Equals(.Jbig) = False Then
                    Return False
                End If
            End With 'objInfoに対する処理終了

            ' This line is reached only when all four comparisons hold; as an Overloads, it is not
            ' used by calls made through an Object-typed reference.
            Return True
        End Function
#End Region
    End Class
End Namespace
